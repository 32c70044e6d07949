''' <summary>
''' Shared module-level values that the forms read and write: a gender flag (0 or 1), experience,
''' level and combat stats with their starting values.
''' </summary>
Module Module1
    Public Gender As Integer = 0
    Public Exp As Integer = 0
    Public nivel As Integer = 0
    Public Furheil As Integer = 10
    Public Life As Integer = 100
    Public Power As Integer = 5
    Public Defense As Integer = 5
End Module
