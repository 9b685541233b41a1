''' <summary>
''' Stellt die Schaltflächen im Aktionsbereich dar.
''' </summary>
Public Enum ActionAreaButton
    ''' <summary>
    ''' None is 0, the value of an unset ActionAreaButton.
    ''' </summary>
    None
    Cancel
    Close
    Apply
    Ok
End Enum

''' <summary>
'''  List of all property entries
''' </summary>
Public Interface IGUIActionArea
    Property PropertyEntries() As Hashtable
End Interface
