' Casts the per-request profile and application object from Context to concrete types, so the
' pagination control's own code can use their typed members without casting them itself.
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils.StringUtils

Namespace UI

    Partial Public Class Pagination
        Inherits MSDS.UI.BaseApplicationUserControl
        Implements MSDS.UI.IPagination
        
        #Region "Safe references"
        
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        
            Get
                ' The CType conversion throws InvalidCastException when the profile object is of
                ' another type.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        
            Get
                ' Nothing converts to Nothing; any other application type raises
                ' InvalidCastException.
                Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
            End Get
        End Property
        
        #End Region
        
    End Class
    
End Namespace
