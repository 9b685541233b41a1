''' <summary>
''' Lists the available tables of the SVM.
''' </summary>
''' <remarks></remarks>
Public Enum TableNames
    DTM_GUI_COMMON
    'Vars ... Allgemeine Variablen
    DTM_GUI_IDENT_AREA
    'IP      ... Identifikationsbereich
    DTM_GUI_TOOLBAR
    'TB      ... Toolbar
    DTM_GUI_NAVIGATION
    'NA      ... Navigationsbereich
    DTM_GUI_APP_AREA
    'AP      ... Applikationsbereich
    DTM_GUI_ACT_AREA
    'AK      ... Aktionsbereich
    DTM_GUI_STATUSBAR
    'SB      ... Statusleiste
End Enum

''' <summary>
''' List of all available roles
''' </summary>
''' <remarks></remarks>
Public Enum UserRoleStates
    ''' <summary>
    ''' Observer is fixed at 0 and each later role adds one, so Administrator is 4 and OEM is 5.
    ''' </summary>
    Observer = 0
    [Operator]
    Maintenance
    PlanningEngineer
    Administrator
    OEM
End Enum
