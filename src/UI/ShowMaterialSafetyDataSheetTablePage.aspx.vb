Namespace UI

Partial Public Class ShowMaterialSafetyDataSheetTablePage
    Inherits BaseApplicationPage

    Public Sub New()

        ' This page does not have any Session or Application
        ' events in the event table.
        AddSpecialEventHookUps()

    End Sub

    Public Sub AddSpecialEventHookUps()

        ' None

    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws InvalidCastException if the profile is not a DefaultProfile.
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' Throws InvalidCastException unless the request runs under this site's Global.asax
            ' class.
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

End Class

End Namespace
