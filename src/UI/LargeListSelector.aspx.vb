#Region "Namespaces."

Imports System
Imports BaseClasses.Web
Imports System.Web
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data

Imports MSDS.UI.Controls.LargeListSelector

#End Region

Namespace UI

''' <summary>
''' Pop-up page that lists records from the table named in the request and, when a row raises a
''' "selectvalue" event, sends that record's field value and display text back to the opener through
''' a startup script.
''' </summary>
Public Class LargeListSelector
	Inherits MSDS.UI.BaseApplicationPage
	Implements System.Web.SessionState.IRequiresSessionState

		Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
		Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
		Protected StartsWithCtl As BaseClasses.Web.UI.WebControls.SearchTextControl
		Protected StartsWithTextBoxCtl As BaseClasses.Web.UI.WebControls.TextBox
		Protected SearchTextBoxCtl As BaseClasses.Web.UI.WebControls.SearchTextControl
		Protected SearchTextBoxTextBoxCtl As BaseClasses.Web.UI.WebControls.TextBox
		Protected SearchButtonCtl As ThemeButton
		Protected Pagination As Pagination
		Protected ItemsTableRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
		Protected ItemsTable As Global.MSDS.UI.Controls.LargeListSelector.ItemsTable
		Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
		Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Event Handler Delegate Hookups"

		''' <summary>
		''' The constructor attaches the handlers before the page lifecycle starts, and Init
		''' handlers run in the order they are added, so the search controls are registered before
		''' the request parameters are checked.
		''' </summary>
		Public Sub New() 
			AddSpecialEventHookUps()
		End Sub
		
		Public Sub AddSpecialEventHookUps()
			AddHandler Me.Init, AddressOf Page_Init_RegisterSearchControls
			AddHandler Me.Init, AddressOf Page_Init_ValidateUrlParams
			AddHandler Me.Load, AddressOf Page_Load_RegisterAutoCloseScript
		End Sub
        
        Protected Overridable Sub Page_Init_RegisterSearchControls(sender As Object, e As System.EventArgs)
            
				' ItemsTable is made a consumer of both search controls, so text entered in either
				' one can drive the table. DirectCast throws if a control does not implement the
				' required interface.
				BaseClasses.ApplicationEventArgs.RegisterEventConsumer(
					DirectCast(Me.ItemsTable,BaseClasses.IEventConsumer), 
					DirectCast(Me.StartsWithCtl,BaseClasses.IEventProducer), 
					False
				)
			
				BaseClasses.ApplicationEventArgs.RegisterEventConsumer(
					DirectCast(Me.ItemsTable,BaseClasses.IEventConsumer), 
					DirectCast(Me.SearchTextBoxCtl,BaseClasses.IEventProducer), 
					False
				)
			
        End Sub
		
#End Region

#Region "Page Level Events."

        ''' <summary>
        ''' All four parameters must be present and non-empty. For example, a request with Table,
        ''' Field and DisplayField but no Target throws here during Init, so the page never renders.
        ''' </summary>
        Private Sub Page_Init_ValidateUrlParams(sender As Object, e As System.EventArgs)
		
            Dim tableName As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Table", True)
			Dim fieldName As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Field", True)
			Dim displayFieldName As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "DisplayField", True)
			Dim targetName As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Target", True)
			
            ' Verify that mandatory query string parameters are specified, and that the parameter
            ' values conform to the required syntax.
            If (tableName Is Nothing OrElse fieldName Is Nothing OrElse displayFieldName Is Nothing OrElse targetName Is Nothing) OrElse (tableName.Length < 1 OrElse fieldName.Length < 1 OrElse displayFieldName.Length < 1 OrElse targetName.Length < 1) Then
                Throw New ArgumentException("The page was called with missing or invalid query string parameters.")
            End If
        End Sub
#End Region

#Region " Table Access Helper Methods."

		''' <summary>
		''' The accessors read Request.Params, which looks at form, cookie and server variables as
		''' well as the query string.
		''' </summary>
		Protected ReadOnly Property TableName() As String
			Get
				Return Me.Request.Params("Table")
			End Get
		End Property
		
		Protected ReadOnly Property FieldName() As String
			Get
				Return Me.Request.Params("Field")
			End Get
		End Property
		
		Protected ReadOnly Property DisplayFieldName() As String
			Get
				Return Me.Request.Params("DisplayField")
			End Get
		End Property
		
		Protected ReadOnly Property TargetName() As String
			Get
				Return Me.Request.Params("Target")
			End Get
		End Property
		
        ''' <summary>
        ''' The table name is first tried as a type name. On any failure, spaces become underscores
        ''' and a qualified name is built: "Order Details" becomes
        ''' "MyApp9.Order_DetailsAccess,MyApp9". If the second attempt fails, that exception reaches
        ''' the caller.
        ''' </summary>
        Protected Overloads Function GetTable() As BaseClasses.Data.BaseTable
		
			Dim typeName As String = Me.TableName

			Try
				Return BaseClasses.Data.BaseTable.CreateInstance(typeName)
			Catch
				typeName = String.Format("{0}.{1}Access,{2}", "MyApp9", typeName.Replace(" ", "_"), "MyApp9")
				Return BaseClasses.Data.BaseTable.CreateInstance(typeName)
			End Try
			
        End Function
		
		''' <summary>
		''' Only the display field is offered as the search field.
		''' </summary>
		Protected Function GetSearchFields() As String
			Return Me.DisplayFieldName
		End Function
		
		''' <summary>
		''' Both columns are resolved with GetByAnyName. The value comes from the Field column as a
		''' raw string, and the text comes from the DisplayField column formatted by
		''' ToDisplayString.
		''' </summary>
		Public Sub SelectRecord(r As BaseClasses.IRecord)
			Dim definition As TableDefinition = r.TableAccess.TableDefinition
			Dim bcFieldName As BaseColumn = definition.ColumnList.GetByAnyName(Me.FieldName)
			Dim bcDisplayFieldName As BaseColumn = definition.ColumnList.GetByAnyName(Me.DisplayFieldName)

			Dim value As String = r.GetString(bcFieldName)
			Dim text As String = bcDisplayFieldName.ToDisplayString(r.GetValue(bcDisplayFieldName))

			Me.RegisterSelectValueScript(value, text)
		End Sub
		
        Private Sub RegisterSelectValueScript(value As String, text As String)
		
			' Both strings are escaped as JScript string literals before they are embedded, so
			' quotes or line breaks in the data cannot break the updateTarget call.
			Dim script As String = 
				String.Format("updateTarget({0}, {1});", BaseClasses.Web.AspxTextWriter.CreateJScriptStringLiteral(value), BaseClasses.Web.AspxTextWriter.CreateJScriptStringLiteral(text))
			Dim scriptBlock As String = BaseClasses.Web.AspxTextWriter.CreateJScriptBlock(script)
			
            ' The script is registered under a fixed type and key, so if this runs twice in one
            ' request, only the first registration is emitted.
            Me.ClientScript.RegisterStartupScript(GetType(String), "SelectValueScript", scriptBlock)			
		End Sub
		
		''' <summary>
		''' Every requester gets the same table, which is resolved from the request parameters.
		''' </summary>
		Public Overrides Function GetTable(requester As BaseClasses.IRecordComponent) As BaseClasses.Data.BaseTable
		
			Return Me.GetTable()
			
		End Function
		
#End Region

#Region " LastTabIndex Property"

        ''' <summary>
        ''' The body is empty, so nothing happens when this method is called for this page.
        ''' </summary>
        Protected Overrides Sub UpdateSessionNavigationHistory()
        End Sub

#End Region


#Region "Dispatch Methods."

		Private Sub Page_Load_RegisterAutoCloseScript(sender As Object, e As System.EventArgs)
			Me.RegisterAutoCloseScript
		End Sub
		
		''' <summary>
		''' The script uses attachEvent, so it is emitted only when the uppercased browser name
		''' contains "IE" and the major version is at least 5.
		''' </summary>
		Private Sub RegisterAutoCloseScript()

			' Only register for IE versions 5 and up.
			If BaseClasses.Utils.StringUtils.InvariantUCase(Request.Browser.Browser).IndexOf("IE") < 0 Then
				Return
			End If
			If Request.Browser.MajorVersion < 5 Then
				Return
			End If
			
			' This script causes the popped up window to close when the parent window 
			' is closed or refreshed.
			Dim script As String = BaseClasses.Web.AspxTextWriter.CreateJScriptBlock(
				"function onParentUnload() { window.close(); }" & vbCrLf & _
				"if (window.opener && !window.opener.closed) { window.opener.attachEvent('onunload', onParentUnload);}"
				)
			Me.ClientScript.RegisterClientScriptBlock(GetType(String), "AutoCloseScript", script)
		End Sub

		
        ''' <summary>
        ''' The search starts with the control itself and walks up through its parents to the
        ''' nearest IRecordComponent. It returns Nothing if the chain has none.
        ''' </summary>
        Private Function GetRecordComponent(c As System.Web.UI.Control) As BaseClasses.IRecordComponent
            While Not c Is Nothing
                If TypeOf c Is BaseClasses.IRecordComponent Then
                    Return DirectCast(c, BaseClasses.IRecordComponent)
                Else
                    c = c.Parent
                End If
            End While
            Return Nothing
        End Function
        
        Protected Overridable Sub SenderButton_ApplicationEvent(args As BaseClasses.ApplicationEventArgs)
            ' The event name is lowercased, so matching ignores case. Any event other than
            ' "selectvalue" is ignored.
            Select Case BaseClasses.Utils.StringUtils.InvariantLCase(args.CustomEventName)
                Case "selectvalue"
                    Dim ctl As System.Web.UI.Control = DirectCast(args.EventSource, System.Web.UI.Control)
                    Dim rc As BaseClasses.IRecordComponent = Me.GetRecordComponent(ctl)
                    ' The record component that is found must also implement IRecordSource.
                    ' GetRecordData is passed False.
                    Dim r As BaseClasses.IRecord = DirectCast(rc, BaseClasses.IRecordSource).GetRecordData(False)
                    
                    Me.SelectRecord(r)
                    Return
            End Select
        End Sub
#End Region

End Class

End Namespace
