''' <summary>
''' Window that runs InitializeComponent when constructed, and whose Button1Click handler closes it.
''' </summary>
Public Class About

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Private Sub Button1Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
