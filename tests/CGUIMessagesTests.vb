''' <summary>
''' Checks that SetLanguageText replaces the text of one key only, while format placeholders are
''' kept and other keys are left alone.
''' </summary>
Public Class CGUIMessagesTests

    <Fact>
    Public Sub SetLanguageText_ReplacesOnlyTheTextOfItsKey()
        Dim original As String = CGUIMessages.Item(CGUIMessages.Keys.ErrEvaluateEntry)
        Assert.Contains("table=T, key=K", String.Format(CGUIMessages.Item(CGUIMessages.Keys.WarnKeyNotFound), "T", "K"))
        Try
            CGUIMessages.SetLanguageText(CGUIMessages.Keys.ErrEvaluateEntry, "Fehler: {0}/{1}")
            Assert.Equal("Fehler: T/K", String.Format(CGUIMessages.Item(CGUIMessages.Keys.ErrEvaluateEntry), "T", "K"))
            Assert.StartsWith("Warning", CGUIMessages.Item(CGUIMessages.Keys.WarnKeyNotFound))
        Finally
            ' Restores the original text, because the message table is shared by any later tests.
            CGUIMessages.SetLanguageText(CGUIMessages.Keys.ErrEvaluateEntry, original)
        End Try
    End Sub
End Class
