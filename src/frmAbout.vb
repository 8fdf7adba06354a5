Option Strict Off
Option Explicit On
Friend Class frmAbout
    Inherits System.Windows.Forms.Form

    Private Sub frmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The window caption, the product label and the version label are all taken from the
        ' assembly info, so they follow the project settings.
        Me.Text = String.Format("About {0}", My.Application.Info.Title)
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
    End Sub

End Class
