Option Strict On
Option Explicit On

Imports System
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports System.Data.SqlTypes
Imports BaseClasses

Namespace UI
Partial Public Class Pagination

#Region "Section 1: Do not modify this section."

    Protected _FirstPage As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''FirstPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property FirstPage() As Global.BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.FirstPage
        Get
            Return Me._FirstPage
        End Get
    End Property


    Protected _FirstButton As Global.BaseClasses.Web.UI.WebControls.ImageButton

    '''<summary>
    '''FirstButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property FirstButton() As Global.BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.FirstButton
        Get
            Return Me._FirstButton
        End Get
    End Property


    Protected _PreviousPage As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''PreviousPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property PreviousPage() As Global.BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.PreviousPage
        Get
            Return Me._PreviousPage
        End Get
    End Property


    Protected _PreviousButton As Global.BaseClasses.Web.UI.WebControls.ImageButton

    '''<summary>
    '''PreviousButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property PreviousButton() As Global.BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.PreviousButton
        Get
            Return Me._PreviousButton
        End Get
    End Property


    Protected _CurrentPage As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''CurrentPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property CurrentPage() As Global.BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.CurrentPage
        Get
            Return Me._CurrentPage
        End Get
    End Property


    Protected _CurrentPageLabel As Global.BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''CurrentPageLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property CurrentPageLabel() As Global.BaseClasses.Web.UI.WebControls.Label Implements IPagination.CurrentPageLabel
        Get
            Return Me._CurrentPageLabel
        End Get
    End Property


    Protected _TotalPages As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''TotalPages control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property TotalPages() As Global.BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.TotalPages
        Get
            Return Me._TotalPages
        End Get
    End Property


    Protected _TotalPagesLabel As Global.BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''TotalPagesLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property TotalPagesLabel() As Global.BaseClasses.Web.UI.WebControls.Label Implements IPagination.TotalPagesLabel
        Get
            Return Me._TotalPagesLabel
        End Get
    End Property


    Protected _NextPage As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''NextPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property NextPage() As Global.BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.NextPage
        Get
            Return Me._NextPage
        End Get
    End Property


    Protected _NextButton As Global.BaseClasses.Web.UI.WebControls.ImageButton

    '''<summary>
    '''NextButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property NextButton() As Global.BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.NextButton
        Get
            Return Me._NextButton
        End Get
    End Property


    Protected _LastPage As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''LastPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property LastPage() As Global.BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.LastPage
        Get
            Return Me._LastPage
        End Get
    End Property


    Protected _LastButton As Global.BaseClasses.Web.UI.WebControls.ImageButton

    '''<summary>
    '''LastButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property LastButton() As Global.BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.LastButton
        Get
            Return Me._LastButton
        End Get
    End Property


    Protected _PageSize As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''PageSize control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property PageSize() As Global.BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.PageSize
        Get
            Return Me._PageSize
        End Get
    End Property


    Protected _PageSizeTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''PageSizeTextBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property PageSizeTextBox() As Global.BaseClasses.Web.UI.WebControls.TextBox Implements IPagination.PageSizeTextBox
        Get
            Return Me._PageSizeTextBox
        End Get
    End Property


    Protected _PageSizeTextBoxRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''PageSizeTextBoxRequiredFieldValidator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property PageSizeTextBoxRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator Implements IPagination.PageSizeTextBoxRequiredFieldValidator
        Get
            Return Me._PageSizeTextBoxRequiredFieldValidator
        End Get
    End Property


    Protected _PageSizeTextBoxNumberValidator As Global.BaseClasses.Web.UI.WebControls.NumberValidator

    '''<summary>
    '''PageSizeTextBoxNumberValidator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property PageSizeTextBoxNumberValidator() As Global.BaseClasses.Web.UI.WebControls.NumberValidator Implements IPagination.PageSizeTextBoxNumberValidator
        Get
            Return Me._PageSizeTextBoxNumberValidator
        End Get
    End Property


    Protected _PageSizeButton As Global.MSDS.UI.ThemeButton

    '''<summary>
    '''PageSizeButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property PageSizeButton() As Global.MSDS.UI.IThemeButton Implements IPagination.PageSizeButton
        Get
            Return Me._PageSizeButton
        End Get
    End Property


    Protected _TotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''TotalItems control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property TotalItems() As Global.BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.TotalItems
        Get
            Return Me._TotalItems
        End Get
    End Property


    Protected _TotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''TotalItemsLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue(""), System.ComponentModel.NotifyParentProperty(True)>  _
    Public ReadOnly Property TotalItemsLabel() As Global.BaseClasses.Web.UI.WebControls.Label Implements IPagination.TotalItemsLabel
        Get
            Return Me._TotalItemsLabel
        End Get
    End Property

#End Region

End Class
End Namespace
