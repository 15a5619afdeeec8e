Option Explicit On
Partial Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

End Class
