Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls

Namespace UI
Public Class Footer
    Inherits BaseApplicationUserControl
    Implements IFooter

    Protected _Copyright As BaseClasses.Web.UI.WebControls.Literal

    ''' <summary>
    ''' Casts the request's profile to DefaultProfile; a profile of another type makes the cast
    ''' throw.
    ''' </summary>
    Protected ReadOnly Property [Profile]() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Casts the running application object to the class compiled from Global.asax, throwing if the
    ''' application is of another type.
    ''' </summary>
    Protected ReadOnly Property [ApplicationInstance]() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    <System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.NotifyParentProperty(True)> _
    Public ReadOnly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal Implements IFooter.Copyright
        Get
            Return _Copyright
        End Get
    End Property

End Class
End Namespace
