' An empty subclass of the framework's RecordControl that adds no members of its own.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System.Web.UI.WebControls
Imports MSDS.Business

Namespace UI


Public Class BaseApplicationRecordControl
        Inherits BaseClasses.Web.UI.WebControls.RecordControl

End Class

End Namespace
