' Stands in for the original BaseClasses framework, which no package registry serves: the helper
' functions that the pages and controls call.
Imports System.Globalization
Imports System.Text
Imports System.Web.UI

Namespace Utils

    Public NotInheritable Class MiscUtils
        Private Sub New()
        End Sub

        ''' <summary>The first control below the given one (depth first) whose ID is the given one, or Nothing.</summary>
        Public Shared Function FindControlRecursively(ByVal parent As Control, ByVal id As String) As Control
            If parent Is Nothing Then Return Nothing
            For Each c As Control In parent.Controls
                If String.Equals(c.ID, id, StringComparison.OrdinalIgnoreCase) Then Return c
                Dim found As Control = FindControlRecursively(c, id)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ''' <summary>The record components below the control, not those inside another record component.</summary>
        Public Shared Function GetChildRecordComponents(ByVal parent As Control) As IRecordComponent()
            Dim list As New List(Of IRecordComponent)
            Collect(parent, list)
            Return list.ToArray()
        End Function

        Private Shared Sub Collect(ByVal parent As Control, ByVal list As List(Of IRecordComponent))
            For Each c As Control In parent.Controls
                If TypeOf c Is IRecordComponent Then
                    list.Add(DirectCast(c, IRecordComponent))
                Else
                    Collect(c, list)
                End If
            Next
        End Sub

        ''' <summary>The controls of a type below the parent, not looking inside a control where stopAt says so.</summary>
        Public Shared Function FindControls(Of T As Class)(ByVal parent As Control, ByVal stopAt As Func(Of Control, Boolean)) As List(Of T)
            Dim list As New List(Of T)
            For Each c As Control In parent.Controls
                If TypeOf c Is T Then list.Add(TryCast(c, T))
                If Not stopAt(c) Then list.AddRange(FindControls(Of T)(c, stopAt))
            Next
            Return list
        End Function
    End Class

    Public NotInheritable Class NetUtils
        Private Sub New()
        End Sub

        ''' <summary>A parameter of the page's URL, or Nothing where it is missing.</summary>
        Public Shared Function GetUrlParam(ByVal page As Page, ByVal name As String, ByVal unused As Boolean) As String
            Return page.Request.QueryString(name)
        End Function
    End Class

    Public NotInheritable Class StringUtils
        Private Sub New()
        End Sub

        Public Shared Function InvariantUCase(ByVal s As String) As String
            Return If(s, "").ToUpperInvariant()
        End Function

        Public Shared Function InvariantLCase(ByVal s As String) As String
            Return If(s, "").ToLowerInvariant()
        End Function
    End Class

End Namespace

Namespace Web

    Public NotInheritable Class AspxTextWriter
        Private Sub New()
        End Sub

        ''' <summary>The text as a JavaScript string literal, quoted and escaped.</summary>
        Public Shared Function CreateJScriptStringLiteral(ByVal s As String) As String
            Dim sb As New StringBuilder("""")
            For Each ch As Char In If(s, "")
                Select Case ch
                    Case """"c : sb.Append("\""")
                    Case "\"c : sb.Append("\\")
                    Case ControlChars.Cr : sb.Append("\r")
                    Case ControlChars.Lf : sb.Append("\n")
                    Case "<"c, ">"c, "&"c, "'"c : sb.Append("\u").Append(AscW(ch).ToString("x4", CultureInfo.InvariantCulture))
                    Case Else : sb.Append(ch)
                End Select
            Next
            Return sb.Append("""").ToString()
        End Function

        Public Shared Function CreateJScriptBlock(ByVal script As String) As String
            Return "<script type=""text/javascript"">" & vbCrLf & script & vbCrLf & "</script>"
        End Function
    End Class

End Namespace
