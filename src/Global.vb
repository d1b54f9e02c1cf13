' Application global class whose constructor creates the empty component container it holds.
Imports System.ComponentModel
Imports System.Web.UI

Imports BaseClasses.Resources

Public Class [Global]
		Inherits BaseClasses.[Global]

	Private components As System.ComponentModel.IContainer

	Public Sub New()
		InitializeComponent()
	End Sub
	
	Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
	End Sub
   
End Class
