Imports System.Runtime.InteropServices

''' <summary>
''' Helper class for the GUI 
''' </summary>
Public Class CGUIHelpers
#Region "Win32 Structures"
    ''' <summary>
    ''' The fields must stay in the order left, top, right, bottom to match the Win32 RECT layout
    ''' that SendMessage fills through the ByRef overload.
    ''' </summary>
    Public Structure RECT
        Public left, top, right, bottom As Integer
    End Structure
#End Region

#Region "Win32 Functions"

    ' Declare the function
    Public Declare Function SendMessage Lib "USER32.DLL" _
        Alias "SendMessage" _
        (ByVal hWnd As IntPtr, _
        ByVal Msg As Integer, _
        ByVal wParam As Integer, _
        ByRef lParam As RECT) _
        As Integer

    ''' <summary>
    ''' This overload is for messages that fill an Integer array, such as SB_GETBORDERS, which
    ''' writes three border widths.
    ''' </summary>
    Public Declare Function SendMessage Lib "USER32.DLL" _
        Alias "SendMessage" _
        (ByVal hWnd As IntPtr, _
        ByVal Msg As Integer, _
        ByVal wParam As Integer, _
        ByVal lParam() As Integer) _
        As Integer


    ''' <summary>
    ''' This overload is for messages whose lParam is a plain value, such as a color for
    ''' SB_SETBKCOLOR or PBM_SETBARCOLOR.
    ''' </summary>
    Public Declare Function SendMessage Lib "USER32.DLL" _
        Alias "SendMessage" _
        (ByVal hWnd As IntPtr, _
        ByVal Msg As Integer, _
        ByVal wParam As Integer, _
        ByVal lParam As Integer) _
        As Integer

    'Set windows theme. Use SetWindowTheme(c.Handle, "Explorer", Nothing)
    Private Declare Function SetWindowTheme Lib "uxtheme.dll" (ByVal HWnd As IntPtr, <MarshalAs(UnmanagedType.LPWStr)> ByVal SubAppName As String, <MarshalAs(UnmanagedType.LPWStr)> ByVal SubIdList As String) As Integer

    'Get windows theme.
    Private Declare Function GetWindowTheme Lib "uxtheme.dll" (ByVal HWnd As IntPtr) As IntPtr

#End Region

#Region "Win32 Messages and Constants"
    ''' <summary>
    ''' Status and progress bar messages are offsets from WM_USER; for example, SB_GETRECT =
    ''' &amp;H400 + 10 = &amp;H40A.
    ''' </summary>
    Private Const WM_USER As Integer = &H400
    Private Const CCM_FIRST As Integer = &H2000
    ''' <summary>
    ''' CCM_SETBKCOLOR is &amp;H2001 and serves as both SB_SETBKCOLOR and PBM_SETBKCOLOR.
    ''' </summary>
    Private Const CCM_SETBKCOLOR As Integer = CCM_FIRST + 1

    Public Const SB_GETRECT As Integer = WM_USER + 10 'FldApp.Win32.Win32api.WindowsMessage.StatusbarGetRect
    Public Const SB_GETBORDERS As Integer = WM_USER + 7
    Public Const SB_SETBKCOLOR = CCM_SETBKCOLOR '&H2001

    Private Const SB_SETICON As Integer = WM_USER + 15
    Private Const SB_SETTEXTA As Integer = WM_USER + 1
    ''' <summary>
    ''' SB_SETTEXT is the ANSI message id (&amp;H401), so text sent with it is read as ANSI.
    ''' </summary>
    Private Const SB_SETTEXT As Integer = SB_SETTEXTA

    Public Const PBM_SETBARCOLOR As Integer = WM_USER + 9
    Public Const PBM_SETBKCOLOR = CCM_SETBKCOLOR

#End Region


#Region "Routinen für Festlegen der Windows XP Mode"

    ''' <summary>
    ''' Find out, if Windows XP
    ''' </summary>
    ''' <returns>true, wenn Windows XP Theme aktiviert ist, False bei allen anderen Versionen</returns>
    ''' <remarks>Für C/FX 7.2 wird ein Version von Comctl32.dll verwendet, die XPThemes unterstützt. Das bringt gewisse vorteile mit sich.</remarks>
    Public Shared Function IsWinXpOrGreater() As Boolean
        ' Only the version number is checked, not whether visual styles are on. Major 6 and above
        ' return True at once. For major 5 the minor must be at least 1, so 5.0 gives False while
        ' 5.1 and 5.2 give True. Anything below 5 gives False.
        If System.Environment.OSVersion.Version.Major < 6 Then
            If System.Environment.OSVersion.Version.Major < 5 OrElse _
                System.Environment.OSVersion.Version.Minor < 1 Then

                'Windows older XP
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Avoids XP-Mode activated
    ''' </summary>
    ''' <param name="aHWnd">Handle to the control</param>
    ''' <returns>true, the XP-Mode was deactivated, false if something failed</returns>
    ''' <remarks></remarks>
    Public Shared Function SetNoWindowTheme(ByVal aHWnd As IntPtr) As Boolean
        Try

            ' SetWindowTheme returns an HRESULT, and 0 means success. The Try turns a failure of
            ' the call itself, such as a missing uxtheme.dll, into False.
            Return SetWindowTheme(aHWnd, "", "") = 0
        Catch ex As Exception

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Retrieves the XP Mode destined for a control 
    ''' </summary>
    ''' <param name="aHWnd">Handle of Windows Control</param>
    ''' <returns>Returns the handle of the theme, Nothing in case of error</returns>
    ''' <remarks></remarks>
    Public Shared Function GetWindowThemeByHandle(ByVal aHWnd As IntPtr) As IntPtr
        Try

            ' IntPtr.Zero means either that the window has no theme or that the call failed; the
            ' two cases are not told apart.
            Return GetWindowTheme(aHWnd)
        Catch ex As Exception

            Return IntPtr.Zero
        End Try
    End Function
#End Region

#Region "Configuration and IO Helper Methods"

    ''' <summary>Converts a configuration string into a color.</summary>
    ''' <remarks>
    ''' Valid values of ColorCfgString (string parameter of this method):
    ''' -1- Name of known color e.g. LightCyan (VB6 intrinsic constant vbTurquoise will not succeed)
    ''' -2- Color given in HTML format: #rrggbb (rr, gg, and bb refer to the hexadecimal values 
    ''' -3- red, green, and blue attributes for the color) e.g. #FF7F00
    ''' -4- Color as &HBBGGRR or as <3..4>,<3..4>,<3..4>[,<3..4>] 3,4-Tupel with Integer values from 0-255; 
    ''' (3-Tupel has no alpha parameter [3rd]) (two numbers convert to first = second / 2 = last (3rd) = 0 [Empty/Nothing] alpha)
    ''' </remarks>
    Public Shared Function ColorFromConfiguration(ByVal aColorCfgString As String) As System.Drawing.Color
        ' A Nothing argument throws here. Every 0x becomes &H, so hex components such as 0xFF pass
        ' IsNumeric and CType below.
        Dim strData As String = aColorCfgString.Trim().Replace("0x", "&H")

        ' One part is read as a color name or an HTML color, and three or four parts as
        ' components. Two parts, or more than four, return Nothing.
        Dim strparts() As String = strData.Split(","c)
        If strparts.Length = 1 Then
            ' FromName returns a color with IsKnownColor False for an unknown name, so this check
            ' passes such names on to the HTML parse.
            Dim col As System.Drawing.Color = System.Drawing.Color.FromName(strparts(0))
            If (col.IsKnownColor) Then
                Return col
            End If

            ' FromHtml throws on text it cannot parse, which ends in Nothing. For example,
            ' "#FF7F00" gives red 255, green 127, blue 0.
            Try
                ' evaluate HTML Colors (r,g,b)
                Dim htmlColor As System.Drawing.Color = System.Drawing.ColorTranslator.FromHtml(strparts(0))
                If Not htmlColor.IsEmpty Then  ' found a matching color
                    Return htmlColor    ' exit of function
                End If
            Catch ex As Exception
            End Try
            ' Returning Nothing from a Color function yields Color.Empty, so callers test IsEmpty
            ' rather than checking for a null reference.
            Return Nothing
        ElseIf strparts.Length < 3 OrElse strparts.Length > 4 Then
            Return Nothing
        End If

        ' Parts that are not numeric stay 0 instead of failing, so "255,x,0" gives the same color
        ' as "255,0,0".
        Dim listParams(strparts.Length - 1) As Integer
        For i As Integer = 0 To strparts.Length - 1
            If IsNumeric(strparts(i)) Then
                ' CType rounds a fractional value to the nearest even integer, so 12.5 becomes 12
                ' and 13.5 becomes 14.
                listParams(i) = CType(strparts(i), Integer)
                ' A single part outside 0 to 255 rejects the whole string.
                If Not (0 <= listParams(i) And listParams(i) <= 255) Then
                    Return Nothing
                End If
            End If
        Next

        If strparts.Length = 3 Then
            ' With three parts alpha is 255, so "255,127,0" is the same opaque color as "#FF7F00".
            Return System.Drawing.Color.FromArgb(listParams(0), listParams(1), listParams(2))
        ElseIf strparts.Length = 4 Then
            ' With four parts the first is alpha; for example, "128,255,0,0" is half-transparent
            ' red.
            Return System.Drawing.Color.FromArgb(listParams(0), listParams(1), listParams(2), listParams(3))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>Converts a configuration string (name,size) into a font.</summary>
    Public Shared Function FontFromConfiguration(ByVal aFontCfgString As String) As System.Drawing.Font
        ' A Nothing argument throws here. For example, "Arial,9" gives a 9 point Arial font.
        Dim strData As String = aFontCfgString.Trim()
        Dim strparts() As String = strData.Split(","c)
        ' The string needs exactly two parts with a numeric size; otherwise the result is Nothing.
        ' The size is parsed in the current culture, and a comma cannot serve as the decimal
        ' separator because it splits the parts.
        If strparts.Length = 2 AndAlso IsNumeric(strparts(1)) Then
            Try
                ' The constructor throws for a size of 0 or less, which ends in Nothing. An
                ' unknown family name does not throw; it falls back to a default family.
                Return New System.Drawing.Font(strparts(0), CType(strparts(1), Single))
            Catch ex As Exception
                Return Nothing
            End Try
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Copy the content of the source image list to the target image list.
    ''' If the target image list is valid it will be deleted
    ''' </summary>
    ''' <param name="aSourceImageList">Source image list</param>
    ''' <param name="aTargetImageList">Target image list</param>
    ''' <remarks>
    ''' </remarks>
    Public Shared Sub CopyHashTable(ByVal aSourceImageList As Hashtable, _
                                    ByRef aTargetImageList As Hashtable)
        Dim strKey As String, strPath As String
        ' Clear empties the caller's old table before it is replaced, so any other reference to
        ' that same Hashtable sees it empty too.
        If Not aTargetImageList Is Nothing Then
            aTargetImageList.Clear()
        End If

        ' The caller always receives a new table through the ByRef argument, even when it passed
        ' Nothing.
        aTargetImageList = New Hashtable
        ' aSourceImageList must not be Nothing. Each of its values must be a String path, or
        ' DirectCast throws. A missing file stores Nothing under its key instead of being skipped.
        For Each strKey In aSourceImageList.Keys
            strPath = DirectCast(aSourceImageList.Item(strKey), String)
            aTargetImageList.Add(strKey, GetIconByPath(strPath))
        Next
    End Sub

    ''' <summary>
    ''' Get the icon with the given path
    ''' </summary>
    ''' <param name="aPath">path of the icon</param>
    ''' <returns>Icon if it can bee load </returns>
    ''' <remarks>In error or no icon with this value found nothing will be returned</remarks>
    Public Shared Function GetIconByPath(ByVal aPath As String) As System.Drawing.Icon
        ' A Nothing or missing path returns Nothing. A file that exists but is not a valid icon
        ' still throws from the Icon constructor.
        If Not IO.File.Exists(aPath) Then
            Return Nothing
        End If

        Return New System.Drawing.Icon(aPath)
    End Function

#End Region

End Class
