Public Class ProgressDialogTests

    <Theory>
    <InlineData("OK_Button", DialogResult.OK)>
    <InlineData("Cancel_Button", DialogResult.Cancel)>
    Public Sub ClickingAButtonClosesTheDialogWithItsResult(ByVal buttonName As String, ByVal expected As DialogResult)
        Using dialog As New Global.DiscoverySnapshot.dlgLoadProgress()
            AddHandler dialog.Shown,
                Sub(sender, e)
                    CType(dialog.Controls(buttonName), Button).PerformClick()
                    ' A click that nothing handles leaves the dialog open: end it so the test fails instead of waiting.
                    If dialog.DialogResult = DialogResult.None Then dialog.DialogResult = DialogResult.Abort
                End Sub
            Assert.Equal(expected, dialog.ShowDialog())
            Assert.False(dialog.Visible)
        End Using
    End Sub

End Class
