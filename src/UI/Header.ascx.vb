' Code-behind for a header user control that offers its logo Image through the IHeader interface,
' plus typed access to the request's profile and application object.
Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls

Namespace UI
Public Class Header
    Inherits BaseApplicationUserControl
    Implements IHeader

    ''' <summary>
    ''' Logo returns this field unchanged, so callers get Nothing until it has been assigned.
    ''' </summary>
    Protected _Logo As BaseClasses.Web.UI.WebControls.Image

    ''' <summary>
    ''' Casts the request's profile to DefaultProfile; any other profile type makes the cast throw.
    ''' </summary>
    Protected ReadOnly Property [Profile]() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Casts the running application object to the Global.asax class, throwing if it is of another
    ''' type.
    ''' </summary>
    Protected ReadOnly Property [ApplicationInstance]() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    <System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image Implements IHeader.Logo
        Get
            Return _Logo
        End Get
    End Property

End Class
End Namespace
