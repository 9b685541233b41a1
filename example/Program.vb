''' <summary>
''' Calls the library's helpers with a colour string, a font string and icon paths from the
''' command line, and on controls it creates, and prints each result.
''' </summary>
Module Program
    Function Main(ByVal args() As String) As Integer
        ' Two arguments are required, the colour text then the font text; any further arguments
        ' are optional icon paths, and too few arguments end the run with exit code 1.
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: IKSDTMGUIInterface.Example.exe <colour> <font> [icon path ...]")
            Return 1
        End If

        Dim colour As Color = CGUIHelpers.ColorFromConfiguration(args(0))
        Console.WriteLine("Colour {0}: {1}", args(0), colour)
        Dim font As Font = CGUIHelpers.FontFromConfiguration(args(1))
        Console.WriteLine("Font {0}: {1}", args(1), If(font Is Nothing, "Nothing", font.Name & " " & font.SizeInPoints & "pt"))

        ' icons starts as Nothing because CopyHashTable puts a fresh table into its second
        ' argument, as the test shows when it replaces and empties a table passed in.
        Dim paths As New Hashtable, icons As Hashtable = Nothing
        For i As Integer = 2 To args.Length - 1
            ' Keys count from 1 because icon paths start at args(2), so the third argument is
            ' stored under "icon1" and the fourth under "icon2".
            paths("icon" & (i - 1)) = args(i)
        Next
        CGUIHelpers.CopyHashTable(paths, icons)
        For Each key As String In paths.Keys
            ' A path that could not be loaded as an icon keeps its key with a Nothing value, so
            ' the Nothing check is needed here.
            Dim icon As Icon = icons(key)
            Console.WriteLine("Icon {0} ({1}): {2}", key, paths(key), If(icon Is Nothing, "Nothing", icon.Width & "x" & icon.Height))
        Next

        Console.WriteLine("Windows XP or greater: {0}", CGUIHelpers.IsWinXpOrGreater())
        ' The message text is joined to "Message: " first, and WriteLine then fills its {0} and
        ' {1} with the table name and the colour argument.
        Console.WriteLine("Message: " & CGUIMessages.Item(CGUIMessages.Keys.WarnKeyNotFound), TableNames.DTM_GUI_COMMON, args(0))
        CGUIMessages.SetLanguageText(CGUIMessages.Keys.WarnKeyNotFound, "Warnung, Schlüssel nicht unterstützt: Tabelle={0}, Schlüssel={1}")
        ' Repeats the same lookup so the German text set just above is printed in place of the
        ' earlier text.
        Console.WriteLine("Message: " & CGUIMessages.Item(CGUIMessages.Keys.WarnKeyNotFound), TableNames.DTM_GUI_COMMON, args(0))

        ' Reading Handle creates each native window, which the theme and SendMessage calls need.
        Using button As New Button(), statusBar As New StatusBar(), progressBar As New ProgressBar()
            Console.WriteLine("Window theme switched off: {0}", CGUIHelpers.SetNoWindowTheme(button.Handle))
            Console.WriteLine("Theme of that button: {0}, of the status bar: {1}", CGUIHelpers.GetWindowThemeByHandle(button.Handle), CGUIHelpers.GetWindowThemeByHandle(statusBar.Handle))

            Dim rect As CGUIHelpers.RECT
            CGUIHelpers.SendMessage(statusBar.Handle, CGUIHelpers.SB_GETRECT, 1, rect)
            Console.WriteLine("Status bar part 1: left {0}, top {1}, right {2}, bottom {3}", rect.left, rect.top, rect.right, rect.bottom)
            ' Borders(2) holds three integers, which SB_GETBORDERS fills with the horizontal
            ' width, the vertical width and the spacing between parts.
            Dim borders(2) As Integer
            CGUIHelpers.SendMessage(statusBar.Handle, CGUIHelpers.SB_GETBORDERS, 0, borders)
            Console.WriteLine("Status bar borders: {0}", String.Join(", ", borders))

            Dim win32Colour As Integer = ColorTranslator.ToWin32(colour)
            ' ToWin32 turns the colour into a 0x00BBGGRR value, and the set-colour messages return
            ' the colour that was in place before.
            Console.WriteLine("Status bar background before: {0:X8}", CGUIHelpers.SendMessage(statusBar.Handle, CGUIHelpers.SB_SETBKCOLOR, 0, win32Colour))
            Console.WriteLine("Progress bar colour before: {0:X8}", CGUIHelpers.SendMessage(progressBar.Handle, CGUIHelpers.PBM_SETBARCOLOR, 0, win32Colour))
            ' This second identical call returns the colour set by the call just above, which
            ' shows that the change took effect.
            Console.WriteLine("Progress bar colour now: {0:X8}", CGUIHelpers.SendMessage(progressBar.Handle, CGUIHelpers.PBM_SETBARCOLOR, 0, win32Colour))
            Console.WriteLine("Progress bar background before: {0:X8}", CGUIHelpers.SendMessage(progressBar.Handle, CGUIHelpers.PBM_SETBKCOLOR, 0, win32Colour))
        End Using
        Return 0
    End Function
End Module
