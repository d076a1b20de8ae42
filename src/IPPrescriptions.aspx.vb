Imports Microsoft.VisualBasic
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Web.Script.Services
Imports System.Web.Script.Serialization
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Dynamic
Imports System.Data.DataTableExtensions

Partial Class EMR_IPPrescriptions
    Inherits System.Web.UI.Page

    Protected Sub ddlDosgDescription_OnSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Protected Sub chkTaperedFreq_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
