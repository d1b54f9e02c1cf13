Imports BaseClasses
Imports BaseClasses.Web.UI

Namespace UI

  '/ <summary>
  '/ BaseApplicationPage class is a base Database page class that all pages in this application are derived from.
  '/ </summary>
  Public Class BaseApplicationPage
    Inherits BaseClasses.Web.UI.BasePage

#Region "Utility methods"
  
    ''' <summary>
    ''' Binds only on the first request, because rebinding on postback would overwrite the values
    ''' the user posted back.
    ''' </summary>
    Private Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
      If (Not Me.IsPostBack) Then
        Me.DataBind()    
      End If
    End Sub
    
#End Region

End Class
  
End Namespace
