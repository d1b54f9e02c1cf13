' Declares an empty table-control base class deriving from BaseClasses' TableControl.
Imports System.Web.UI

Namespace UI

	Public Class BaseApplicationTableControl
			Inherits BaseClasses.Web.UI.WebControls.TableControl

	End Class

End Namespace
