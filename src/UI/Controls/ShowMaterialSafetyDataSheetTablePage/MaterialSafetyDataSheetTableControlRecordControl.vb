' Row control for one data sheet in the list table, giving typed access to the row's view button,
' selection radio button and field values, and to its bound record. Each property runs a recursive
' ID search starting from this row on every read, so nothing is cached. The table control casts
' its rows to this class, and its GetSelectedRecord calls this GetRecord. Option Strict makes
' every narrowing conversion here explicit.
Option Strict On
Imports BaseClasses

Namespace UI.Controls.ShowMaterialSafetyDataSheetTablePage

''' <summary>
''' These attributes let the designer persist children as markup and let the toolbox emit a
''' runat=server tag named after this class.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetTableControlRecordControl runat=server></{0}:MaterialSafetyDataSheetTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaterialSafetyDataSheetTableControlRecordControl
		Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Runs the hook-up routine during construction, before the row holds any record.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Has no statements, so no handlers are attached. It runs from the constructor and again on
    ''' any explicit public call.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
       
    End Sub
    
  
    ''' <summary>
    ''' Each property repeats one pattern: a recursive search for the literal ID, then CType to the
    ''' declared type. A mismatched type throws InvalidCastException, and a lookup yielding Nothing
    ''' returns Nothing.
    ''' </summary>
    Public ReadOnly Property MaterialSafetyDataSheetRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property 
	
    ''' <summary>
    ''' The row's selection input, typed as TableControlRadioButton. A control of another type under
    ''' this ID fails the cast.
    ''' </summary>
    Public ReadOnly Property MaterialSafetyDataSheetRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property 
	
    ''' <summary>
    ''' From here each property returns one FieldValueLiteral per displayed field. Each shares its
    ''' name, minus the Label suffix, with a sort header on the table control.
    ''' </summary>
    Public ReadOnly Property ProductNumber() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumber"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property DateofMSDS() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDS"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property TradeChemicalSynonyms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonyms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property Formula() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Formula"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property RTECS() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECS"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property CASNumber() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumber"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property Health() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Health"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property Flammability() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Flammability"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property Reactivity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reactivity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property Stability() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Stability"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property ManufacturerName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property EmergencyTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
    Public ReadOnly Property CAGE() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGE"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
	
      
    'Returns a MSDS.Business.MaterialSafetyDataSheetRecord object filled in with data 
    'from the current database record.
    Public Shadows Function GetRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetRecord
    
        ' This method shadows the base GetRecord, so the typed version runs only through a
        ' reference of this class. The readWrite flag reaches GetRecordData unchanged.
        Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        ' When the row has no record, the method returns Nothing, which the table control's
        ' GetSelectedRecord passes on to its caller.
        If rec Is Nothing Then
            Return Nothing
        End If
        ' DirectCast throws InvalidCastException if the base returns an IRecord of another class,
        ' instead of yielding Nothing.
        Return DirectCast(rec, MSDS.Business.MaterialSafetyDataSheetRecord)
        
    End Function

    
	''' <summary>
	''' Shadows the base Page to return BasePage. A host page of another type throws on the cast,
	''' and a row not on a page gives Nothing.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage) 
		End Get
	
	End Property 
End Class
End Namespace
