''' <summary>
''' Checks how the helpers parse colours and fonts, load icons into a replacement table, detect the
''' Windows version, switch off theming on one control and send status bar and progress bar
''' messages. Colours are compared through ToArgb because a named colour and an equal FromArgb
''' colour are not equal as Color values. Each test that uses controls creates its own and disposes
''' of them, and the icon test writes and deletes its own temporary file.
''' </summary>
Public Class CGUIHelpersTests

    <Fact>
    Public Sub ColorFromConfiguration_ReadsNameHtmlAndComponents()
        Assert.Equal(Color.LightCyan, CGUIHelpers.ColorFromConfiguration("LightCyan"))
        Assert.Equal(Color.FromArgb(255, 127, 0).ToArgb(), CGUIHelpers.ColorFromConfiguration("#FF7F00").ToArgb())
        Assert.Equal(Color.FromArgb(255, 127, 0).ToArgb(), CGUIHelpers.ColorFromConfiguration(" 255,127,0 ").ToArgb())
        ' Four parts are read as alpha, red, green and blue, and hex parts count too, so
        ' "128,0xFF,0,0x10" gives alpha 128, red 255, green 0 and blue 16.
        Assert.Equal(Color.FromArgb(128, 255, 0, 16).ToArgb(), CGUIHelpers.ColorFromConfiguration("128,0xFF,0,0x10").ToArgb())
    End Sub

    <Fact>
    Public Sub ColorFromConfiguration_GivesEmptyForTwoOrFiveParts_PartOutOfRange_UnknownText()
        ' Two or five parts, a part above 255 or below 0, and an unknown name all give Color.Empty
        ' instead of an exception.
        For Each text As String In {"1,2", "1,2,3,4,5", "0,256,0", "-1,0,0", "NoSuchColour"}
            Assert.True(CGUIHelpers.ColorFromConfiguration(text).IsEmpty, text)
        Next
    End Sub

    <Fact>
    Public Sub FontFromConfiguration_ReadsNameAndSize_NothingWithoutValidSize()
        Using font As Font = CGUIHelpers.FontFromConfiguration("Arial,9")
            Assert.Equal(9.0F, font.Size)
        End Using
        ' A missing size, a size that is not a number and a size of zero each give Nothing.
        For Each text As String In {"Arial", "Arial,big", "Arial,0"}
            Assert.Null(CGUIHelpers.FontFromConfiguration(text))
        Next
    End Sub

    <Fact>
    Public Sub CopyHashTable_LoadsIconsEmptiesOldTableAndKeepsMissingAsNothing()
        Dim path As String = IO.Path.GetTempFileName()
        Using file As IO.FileStream = IO.File.Create(path)
            SystemIcons.Application.Save(file)
        End Using
        Dim source As New Hashtable From {{"app", path}, {"missing", path & ".none"}}
        ' The old table is kept in its own variable so the test can check that CopyHashTable
        ' cleared it while target was given a new table.
        Dim oldTarget As New Hashtable From {{"old", Nothing}}
        Dim target As Hashtable = oldTarget

        CGUIHelpers.CopyHashTable(source, target)

        IO.File.Delete(path)
        ' The missing path still counts among the two entries, but with a Nothing value.
        Assert.Empty(oldTarget)
        Assert.Equal(2, target.Count)
        Assert.IsType(Of Icon)(target("app"))
        Assert.True(target.ContainsKey("missing"))
        Assert.Null(target("missing"))
    End Sub

    <Fact>
    Public Sub IsWinXpOrGreater_FollowsTheVersionNumber()
        Dim version As Version = Environment.OSVersion.Version
        ' Windows XP is version 5.1, so 5.0 fails and 5.1, 6.x and later pass.
        Assert.Equal(version.Major > 5 OrElse (version.Major = 5 AndAlso version.Minor >= 1), CGUIHelpers.IsWinXpOrGreater())
    End Sub

    <Fact>
    Public Sub SetNoWindowTheme_LeavesOnlyThatControlUnthemed()
        Using unthemed As New Button(), themed As New Button()
            Assert.True(CGUIHelpers.SetNoWindowTheme(unthemed.Handle))
            Assert.Equal(IntPtr.Zero, CGUIHelpers.GetWindowThemeByHandle(unthemed.Handle))
            ' The second button keeps its theme, so the call affects only the handle it is given.
            Assert.NotEqual(IntPtr.Zero, CGUIHelpers.GetWindowThemeByHandle(themed.Handle))
        End Using
    End Sub

    <Fact>
    Public Sub SendMessage_FillsRectAndBordersAndSwapsColours()
        Using statusBar As New StatusBar(), progressBar As New ProgressBar()
            Dim rect As CGUIHelpers.RECT
            CGUIHelpers.SendMessage(statusBar.Handle, CGUIHelpers.SB_GETRECT, 1, rect)
            Assert.True(rect.left > 0 AndAlso rect.right > rect.left AndAlso rect.bottom > rect.top, "left, top, right, bottom")

            Dim borders(2) As Integer
            CGUIHelpers.SendMessage(statusBar.Handle, CGUIHelpers.SB_GETBORDERS, 0, borders)
            Assert.DoesNotContain(0, borders)

            Dim red As Integer = ColorTranslator.ToWin32(Color.Red)
            CGUIHelpers.SendMessage(progressBar.Handle, CGUIHelpers.PBM_SETBARCOLOR, 0, red)
            ' Setting 0 returns the red set just before, so the return value is the earlier bar
            ' colour.
            Assert.Equal(red, CGUIHelpers.SendMessage(progressBar.Handle, CGUIHelpers.PBM_SETBARCOLOR, 0, 0))
        End Using
    End Sub
End Class
