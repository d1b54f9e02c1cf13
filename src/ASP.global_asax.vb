Namespace ASP

    ''' <summary>
    ''' The name by which the pages and controls refer to the site's application class. Global.asax
    ''' names MSDS.Global, and ASP.NET compiles its own class ASP.global_asax from it; this one, in
    ''' the MSDS namespace, lets the code that names it compile.
    ''' </summary>
    Public Class global_asax
        Inherits MSDS.Global
    End Class

End Namespace
