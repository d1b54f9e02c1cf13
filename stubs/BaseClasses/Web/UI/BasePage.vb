' Stands in for the original BaseClasses framework, which no package registry serves: the page and
' user control classes that the application's pages and controls inherit.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Web.UI

    ''' <summary>
    ''' A page of the application. It hands the record components their table, keeps the pages
    ''' visited in the session, and carries out the page-level commands that buttons raise:
    ''' Redirect (CommandArgument: the URL; {Key} in it is the key of the button's record) and
    ''' Back (to the page visited before this one; CommandArgument: where to go when there is none).
    ''' </summary>
    Public Class BasePage
        Inherits System.Web.UI.Page

        Private Const HistoryKey As String = "BaseClasses.NavigationHistory"

        ''' <summary>The table of a record component: the class its markup names in TableName.</summary>
        Public Overridable Function GetTable(ByVal requester As IRecordComponent) As Data.BaseTable
            Return Data.BaseTable.CreateInstance(requester.TableName)
        End Function

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If Not IsPostBack Then UpdateSessionNavigationHistory()
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>Adds this page's URL to the pages visited, for a later Back.</summary>
        Protected Overridable Sub UpdateSessionNavigationHistory()
            If Session Is Nothing Then Return
            Dim history As List(Of String) = TryCast(Session(HistoryKey), List(Of String))
            If history Is Nothing Then history = New List(Of String)
            Dim url As String = Request.Url.PathAndQuery
            If history.Count = 0 OrElse history(history.Count - 1) <> url Then history.Add(url)
            If history.Count > 20 Then history.RemoveAt(0)
            Session(HistoryKey) = history
        End Sub

        ''' <summary>The last page visited that is not this page, or Nothing. The pages visited after it are forgotten, as going back leaves them.</summary>
        Public Function GetPreviousUrl() As String
            Dim history As List(Of String) = If(Session Is Nothing, Nothing, TryCast(Session(HistoryKey), List(Of String)))
            If history Is Nothing Then Return Nothing
            For i As Integer = history.Count - 1 To 0 Step -1
                If Not history(i).Split("?"c)(0).Equals(Request.Path, StringComparison.OrdinalIgnoreCase) Then
                    history.RemoveRange(i + 1, history.Count - i - 1)
                    Return history(i)
                End If
            Next
            Return Nothing
        End Function

        Public Sub GoBack(ByVal defaultUrl As String)
            Response.Redirect(If(GetPreviousUrl(), defaultUrl), False)
            Context.ApplicationInstance.CompleteRequest()
        End Sub

        ''' <summary>Runs the saving in one transaction: where it fails, nothing is saved, the records keep the keys they had, and the page shows why. Returns whether it succeeded.</summary>
        Public Function SaveInTransaction(ByVal save As Action) As Boolean
            Dim keys As Dictionary(Of WebControls.RecordControl, String) = Utils.MiscUtils.FindControls(Of WebControls.RecordControl)(Me, Function(c) False).ToDictionary(Function(r) r, Function(r) r.RecordKey)
            Data.SqlProvider.MicrosoftDynamicSQLAdapter.BeginTransaction()
            Try
                save()
                Data.SqlProvider.MicrosoftDynamicSQLAdapter.CommitTransaction()
                Return True
            Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is System.Data.Common.DbException
                Data.SqlProvider.MicrosoftDynamicSQLAdapter.RollbackTransaction()
                For Each k In keys
                    k.Key.RecordKey = k.Value
                Next
                AddErrorMessage(ex.Message)
                Return False
            Catch
                Data.SqlProvider.MicrosoftDynamicSQLAdapter.RollbackTransaction()
                Throw
            End Try
        End Function

        ''' <summary>Shows a message in the page's validation summary.</summary>
        Public Sub AddErrorMessage(ByVal message As String)
            Validators.Add(New MessageValidator(HttpUtility.HtmlEncode(message)))
        End Sub

        Protected Overrides Function OnBubbleEvent(ByVal source As Object, ByVal args As EventArgs) As Boolean
            Dim ce As CommandEventArgs = TryCast(args, CommandEventArgs)
            If ce Is Nothing Then Return False
            Select Case ce.CommandName
                Case "Redirect"
                    Dim url As String = CStr(ce.CommandArgument)
                    If url.Contains("{Key}") Then
                        Dim key As String = WebControls.RecordControl.KeyOf(TryCast(source, Control))
                        If key Is Nothing Then Return True
                        url = url.Replace("{Key}", HttpUtility.UrlEncode(key))
                    End If
                    Response.Redirect(url, False)
                    Context.ApplicationInstance.CompleteRequest()
                    Return True
                Case "Back"
                    GoBack(CStr(ce.CommandArgument))
                    Return True
                Case "Save"
                    If Not IsValid Then Return True
                    Dim records As List(Of WebControls.RecordControl) = Utils.MiscUtils.GetChildRecordComponents(Me).OfType(Of WebControls.RecordControl)().ToList()
                    If SaveInTransaction(Sub() records.ForEach(Sub(r) r.SaveData())) Then GoBack(CStr(ce.CommandArgument))
                    Return True
            End Select
            Return False
        End Function

        ''' <summary>A validator that is always refused, to carry a message to the validation summary.</summary>
        Private Class MessageValidator
            Implements IValidator
            Public Sub New(ByVal message As String)
                ErrorMessage = message
            End Sub
            Public Property ErrorMessage As String Implements IValidator.ErrorMessage
            Public Property IsValid As Boolean = False Implements IValidator.IsValid
            Public Sub Validate() Implements IValidator.Validate
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' A user control of the application. Where it holds a button with the ID _Button (a theme
    ''' button, a menu item), the attributes Text, CommandName, CommandArgument and
    ''' CausesValidation given to the user control in markup go to that button.
    ''' </summary>
    Public Class BaseUserControl
        Inherits System.Web.UI.UserControl

        Protected Overrides Sub OnInit(ByVal e As EventArgs)
            MyBase.OnInit(e)
            Dim b As System.Web.UI.WebControls.LinkButton = TryCast(FindControl("_Button"), System.Web.UI.WebControls.LinkButton)
            If b Is Nothing Then Return
            If Attributes("Text") IsNot Nothing Then b.Text = Attributes("Text")
            If Attributes("CommandName") IsNot Nothing Then b.CommandName = Attributes("CommandName")
            If Attributes("CommandArgument") IsNot Nothing Then b.CommandArgument = Attributes("CommandArgument")
            If Attributes("CausesValidation") IsNot Nothing Then b.CausesValidation = Boolean.Parse(Attributes("CausesValidation"))
        End Sub
    End Class

End Namespace
