' Stands in for the original BaseClasses framework, which no package registry serves: the plain
' web controls the markup uses, as the standard ASP.NET ones with the framework's few additions.
Imports System.Web.UI
Imports System.Globalization

Namespace Web.UI.WebControls

    Public Class Label
        Inherits System.Web.UI.WebControls.Label
    End Class

    Public Class Literal
        Inherits System.Web.UI.WebControls.Literal
    End Class

    Public Class Image
        Inherits System.Web.UI.WebControls.Image
    End Class

    Public Class HyperLink
        Inherits System.Web.UI.WebControls.HyperLink
    End Class

    Public Class TextBox
        Inherits System.Web.UI.WebControls.TextBox
    End Class

    Public Class DropDownList
        Inherits System.Web.UI.WebControls.DropDownList
    End Class

    ''' <summary>A link button; its command is also raised as an ApplicationEvent named by CommandName.</summary>
    Public Class LinkButton
        Inherits System.Web.UI.WebControls.LinkButton

        Public Event ApplicationEvent(ByVal args As ApplicationEventArgs)

        Protected Overrides Sub OnCommand(ByVal e As System.Web.UI.WebControls.CommandEventArgs)
            RaiseEvent ApplicationEvent(New ApplicationEventArgs(CommandName, Me))
            MyBase.OnCommand(e)
        End Sub
    End Class

    Public Class ImageButton
        Inherits System.Web.UI.WebControls.ImageButton
    End Class

    ''' <summary>Keeps no scroll position here; it only has to be in the markup.</summary>
    Public Class ScrollCoordinates
        Inherits Control
    End Class

    ''' <summary>Holds no settings here; it only has to be in the markup.</summary>
    Public Class BasePageSettings
        Inherits Control
    End Class

    Public Class ValidationSummary
        Inherits System.Web.UI.WebControls.ValidationSummary
    End Class

    ''' <summary>Refuses text that is not a number; empty text passes.</summary>
    Public Class NumberValidator
        Inherits FieldValidatorBase

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim text As String = GetControlValidationValue(ControlToValidate)
            Dim d As Decimal
            If String.IsNullOrWhiteSpace(text) OrElse Decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, d) Then Return True
            Return Refuse(UIName(Column()) & ": '" & text & "' is not a number.")
        End Function
    End Class

    ''' <summary>The selection button of a table's row. All rows of a table share one group, so one row at a time is selected.</summary>
    Public Class TableControlRadioButton
        Inherits Control

        Private ReadOnly Property GroupName As String
            Get
                Dim table As Control = Parent
                While table IsNot Nothing AndAlso Not TypeOf table Is TableControl
                    table = table.Parent
                End While
                Return If(table Is Nothing, UniqueID, table.UniqueID) & "$Selection"
            End Get
        End Property

        ''' <summary>What the button posts: its row, and the key of the record the row shows.</summary>
        Private ReadOnly Property Value As String
            Get
                Return UniqueID & "|" & RecordControl.KeyOf(Me)
            End Get
        End Property

        ''' <summary>Whether this row was the one selected when the form was posted, and still shows the record that was selected.</summary>
        Public ReadOnly Property Checked As Boolean
            Get
                Return Page IsNot Nothing AndAlso Page.IsPostBack AndAlso Page.Request.Form(GroupName) = Value
            End Get
        End Property

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "radio")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, GroupName)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Value)
            If Checked Then writer.AddAttribute(HtmlTextWriterAttribute.Checked, "checked")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub
    End Class

    ''' <summary>The repeater of a table's rows. The commands of the rows' buttons go on up to the table and the page.</summary>
    Public Class RecordRepeater
        Inherits System.Web.UI.WebControls.Repeater

        Protected Overrides Function OnBubbleEvent(ByVal source As Object, ByVal args As EventArgs) As Boolean
            Dim e As System.Web.UI.WebControls.RepeaterCommandEventArgs = TryCast(args, System.Web.UI.WebControls.RepeaterCommandEventArgs)
            If e Is Nothing Then Return MyBase.OnBubbleEvent(source, args)
            MyBase.OnBubbleEvent(source, args)
            RaiseBubbleEvent(e.CommandSource, e)
            Return True
        End Function
    End Class

End Namespace
