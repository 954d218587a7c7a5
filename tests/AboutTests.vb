Imports System.Windows.Forms
Imports Xunit

Public Class AboutTests

    <Fact>
    Public Sub OpeningShowsTheBannerFromItsResource()
        Using dialog As New About()
            dialog.Show()
            Assert.NotNull(CType(dialog.Controls("pictureBox1"), PictureBox).Image)
        End Using
    End Sub

    <Fact>
    Public Sub OkClosesTheDialogShownEitherWay()
        Dim modeless As New About()
        modeless.Show()
        CType(modeless.Controls("button1"), Button).PerformClick()
        ' A form shown modeless is disposed when it closes, so IsDisposed proves the click closed
        ' it.
        Assert.True(modeless.IsDisposed)

        Using modal As New About()
            ' Shown fires once the modal loop is running, so the click happens inside ShowDialog
            ' and its result is what ShowDialog returns.
            AddHandler modal.Shown, Sub() CType(modal.Controls("button1"), Button).PerformClick()
            Assert.Equal(DialogResult.OK, modal.ShowDialog())
        End Using
    End Sub
End Class
