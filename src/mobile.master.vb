Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Public Partial Class mobile_mobile
    Inherits System.Web.UI.MasterPage

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Uses the web server's local clock, not the visitor's.
        Me.lblCopyYear.Text = DateTime.Now.Year.ToString()

    End Sub

End Class
