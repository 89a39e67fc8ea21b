''' <summary>
''' Declares no members here; FLizenz inherits from this class.
''' </summary>
Public Class FMuster

End Class
