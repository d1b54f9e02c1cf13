#Region "Imports statements"

Option Strict On


Imports System.Security.Cryptography


Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports MSDS.Business
Imports MSDS.Data

Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI


''' <summary>
''' BaseApplicationUserControl is the parent class for all UserControls in Your Application.
''' NOTE: This file is overwritten whenever BaseClasses are architected (or re-architected). If you 
''' need to customize this file add your customizations to ApplicationUserControl.vb, which is safe from
''' being overwritten.
''' </summary>
Public Class BaseApplicationUserControl
	Inherits BaseClasses.Web.UI.BaseUserControl

End Class

End Namespace
