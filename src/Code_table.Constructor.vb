' Gives Code_table a public parameterless constructor with an empty body.
Imports Prognoz
Imports Many_ru
Imports Many_uk

Partial Public Class Code_table
    ''' <summary>
    ''' The debugger steps over this constructor as non-user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
    End Sub

End Class
