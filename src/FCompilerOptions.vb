''' <summary>
''' Extends FMuster with a public integer intProcessor that callers set and read.
''' </summary>
Public Class FCompilerOptions
    Inherits FMuster
    Public intProcessor As Integer
End Class
