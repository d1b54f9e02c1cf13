Option Strict On
Option Explicit On

Imports System
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports System.Data.SqlTypes
Imports BaseClasses

Namespace UI
Partial Public Class Menu_Item_Highlighted

#Region "Section 1: Do not modify this section."

    Protected _Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    <System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.Category("Behavior"),  _
     System.ComponentModel.DefaultValue("")>  _
    Public ReadOnly Property Button() As Global.BaseClasses.Web.UI.WebControls.LinkButton Implements IMenu_Item_Highlighted.Button
        Get
            Return Me._Button
        End Get
    End Property
#End Region

End Class
End Namespace
