''' <summary>
''' Declares a structure of seven strings and one module-wide array of it.
''' </summary>
Module Module1
    Public Structure data
        Public yuu As String
        Public add1 As String
        Public add2 As String
        Public name As String
        Public tel1 As String
        Public tel2 As String
        Public tel3 As String
    End Structure
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until ReDim sizes it.
    ''' </summary>
    Public so() As data
End Module
