''' <summary>
''' The registration window, opened modally from Помощь → Регистрация in Form1. It only tells that this copy is the trial version.
''' </summary>
Public Class Form4
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The OK button closes the window, which returns Form1 from ShowDialog.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
