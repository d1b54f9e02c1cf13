' Holds the constructor of the ingredient record control, which runs the base constructor and then
' AddSpecialEventHookUps.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports MSDS.Business
Imports MSDS.UI
Imports System

#End Region

Namespace UI.Controls.AddMaterialSafetyDataSheetIngredientPage


<System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetIngredientRecordControl runat=server></{0}:MaterialSafetyDataSheetIngredientRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Partial Public Class MaterialSafetyDataSheetIngredientRecordControl
  Inherits BaseApplicationRecordControl
#Region "Section 1: Do not modify this section."

  ''' <summary>
  ''' MyBase.New must come first in a VB constructor, so the hook call always runs after base
  ''' construction.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.AddSpecialEventHookUps()
  End Sub

#Region "Base Class Component Overrides"
        
#End Region
#End Region
    
''' <summary>
''' The body is empty; it runs once per instance, from New.
''' </summary>
Public Sub AddSpecialEventHookUps()
  End Sub

End Class

#Region "Record Control Base Class"
          
#End Region
  
End Namespace
