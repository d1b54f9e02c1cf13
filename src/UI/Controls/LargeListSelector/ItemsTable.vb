#Region "Imports statements"

Imports System
Imports System.Xml.Schema
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls

Imports MSDS.Business

#End Region

''' <summary>
''' The ItemsTableControl class.
''' </summary>
''' <remarks>
''' If your TableControl class is not in the MSDS.UI.Controls.LargeListSelector namespace,
''' you will need to change the control marker (MSDS) below and and give the full name of the namespace your 
''' TableControl is defined in.  Also note that if you change the name of the TableControl or the namespace
''' that defines it, you need to change MSDS.UI.Controls.LargeListSelector.ItemsTable
''' within the aspx files that references this TableControl.
''' </remarks>
Namespace UI.Controls.LargeListSelector
	
  ''' <summary>
  ''' Row control for one item of the large list; its properties find child controls by ID, so they
  ''' must match the row markup.
  ''' </summary>
  <ToolboxData("<{0}:ItemsTableRecordControl runat=server></{0}:ItemsTableRecordControl>")> _
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <PersistChildren(True)> _
  Public Class ItemsTableRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        ' AddSpecialEventHookUps is empty; it runs during construction, before child controls
        ' exist.
        AddSpecialEventHookUps()
    End Sub
    
#Region "Event Handlers"

    Public Sub AddSpecialEventHookUps()
    End Sub
        
#End Region

#Region "Helper Properties"
  
    Public ReadOnly Property SelectButtonCtl() As BaseClasses.Web.UI.WebControls.LinkButton
        Get
            ' The tree is searched on every access, and Nothing is returned when no control has
            ' this ID.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SelectButtonCtl"), BaseClasses.Web.UI.WebControls.LinkButton)
        End Get
        
    End Property

    Public ReadOnly Property ItemTextCtl() As BaseClasses.Web.UI.WebControls.FieldValueLabel
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ItemTextCtl"), BaseClasses.Web.UI.WebControls.FieldValueLabel)
        End Get
        
    End Property


#End Region

    
  End Class

End Namespace


Namespace UI.Controls.LargeListSelector
	
	<PersistChildren(True)> _
	<ToolboxData("<{0}:ItemsTable runat=server></{0}:ItemsTable>")> _
	<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ItemsTable
        Inherits BaseApplicationTableControl

  Public Sub New()
      ' AddSpecialEventHookUps is empty; extra wiring for the table goes there.
      AddSpecialEventHookUps()
  End Sub

  Public Sub AddSpecialEventHookUps()
  End Sub

#Region "Helper Properties"
  
    Public ReadOnly Property SearchButtonCtl() As IThemeButton
        Get
            ' The control found must implement IThemeButton, otherwise the CType throws.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SearchButtonCtl"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property Pagination() As IPagination
        Get
            ' The control found must implement IPagination, otherwise the CType throws.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "Pagination"), IPagination)
        End Get
    End Property
    

#End Region

    End Class


End Namespace
