' Exposes the child controls and the data of one row in the ingredient table display as typed
' properties. Each control property searches the row's control tree for a fixed ID on every read
' and casts the match to the expected web control type, so renaming a control in the markup means
' changing the ID string here too. GetRecord turns the row's record data into a
' MaterialSafetyDataSheetIngredientRecord, and Page returns the hosting page as a BasePage.
Imports System
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports MSDS.Business
Imports MSDS.Data
Imports MSDS.UI

Imports BaseClasses.Web.UI.WebControls

  
Namespace UI.Controls.ShowMaterialSafetyDataSheetIngredientTablePage

<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<PersistChildren(True)> _
<ToolboxData("<{0}:MaterialSafetyDataSheetIngredientTableControlRecordControl runat=server></{0}:MaterialSafetyDataSheetIngredientTableControlRecordControl>")> _
Public Class MaterialSafetyDataSheetIngredientTableControlRecordControl
  Inherits BaseApplicationRecordControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub
        
#Region "Event Handlers"

    ''' <summary>
    ''' Called from the constructor, so any wiring placed here happens when the row control is
    ''' built, before it is attached to a page.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    
#End Region
  
#Region "Helper Properties"
  
    ''' <summary>
    ''' The result is not cached, so each access repeats the recursive search. A control found under
    ''' this ID but of another type makes the cast throw InvalidCastException, and a Nothing result
    ''' from the search gives Nothing.
    ''' </summary>
    Public ReadOnly Property MaterialSafetyDataSheetIngredientRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
        
    End Property

    Public ReadOnly Property MaterialSafetyDataSheetIngredientRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
        
    End Property

    Public ReadOnly Property MaterialSafetyDataSheetIngredientRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
        
    End Property

    ''' <summary>
    ''' This ID string must match the control ID in the markup exactly, and the same lookup-and-cast
    ''' pattern holds for each field property below.
    ''' </summary>
    Public ReadOnly Property ProductNumber() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductNumber"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    Public ReadOnly Property IngredientCASNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IngredientCASNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    Public ReadOnly Property IngredientName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IngredientName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    Public ReadOnly Property IngredientPercent() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IngredientPercent"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    Public ReadOnly Property OSHAPEL() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "OSHAPEL"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    Public ReadOnly Property ACGIHTLV() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ACGIHTLV"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    Public ReadOnly Property IngredientDim() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IngredientDim"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    ''' <summary>
    ''' The table class defines Sara313 as a BooleanColumn, yet this row exposes it as a
    ''' FieldValueLiteral rather than a check box control.
    ''' </summary>
    Public ReadOnly Property Sara313() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Sara313"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    Public ReadOnly Property ExposureLimits() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ExposureLimits"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    ''' <summary>
    ''' Like Sara313, this is a BooleanColumn in the table class but is shown here as a literal.
    ''' </summary>
    Public ReadOnly Property OzoneDepletingChemical() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemical"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
        
    End Property

    ''' <summary>
    ''' readWrite is passed straight to the base GetRecordData. With no record behind the row this
    ''' returns Nothing; otherwise it returns the record cast to the ingredient type, which throws
    ''' if the row holds a different record type.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As MaterialSafetyDataSheetIngredientRecord
  
        Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
        If record Is Nothing Then
            Return Nothing
        End If
        Return CType(record, MSDS.Business.MaterialSafetyDataSheetIngredientRecord)

    End Function


  
#End Region


  
  
    ''' <summary>
    ''' Shadows, not Overrides: callers get a BasePage only through a reference typed as this class,
    ''' and a base-class reference uses the ordinary Page. The cast throws if the hosting page does
    ''' not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
        
End Class

End Namespace
