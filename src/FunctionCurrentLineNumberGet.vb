' Returns the line number of its own call site, which the compiler fills in through the
' CallerLineNumber attribute.
Imports System.Runtime.CompilerServices

Friend Module FunctionCurrentLineNumberGet
    Public Function FuncCurrentLineNumberGet(<System.Runtime.CompilerServices.CallerLineNumber>
                                      Optional ByVal callerLineNumber As Integer = 0 _
                                      ) As Integer
        Return callerLineNumber
    End Function
End Module
