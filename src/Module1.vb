''' <summary>
''' Holds program-wide public strings, flags and counters; as module members they are shared, so any
''' code in the project reads or writes them without an instance.
''' </summary>
Module Module1

    Public load1 As String
    Public key As String
    Public NewKey As String
    Public path As String
    Public NewPath As String
    Public FileName As String
    Public LoadFile As Boolean
    Public cansel As Boolean
    Public anFile As Boolean
    Public fPrint As Integer
    Public selectNum As Integer
    Public noFiles As Boolean
    Public Switch As Integer
    Public Log As String
    Public Index As Integer
    ''' <summary>
    ''' In Visual Basic .NET the trailing As String applies to every name in this list, so all
    ''' sixteen are String.
    ''' </summary>
    Public rText1, rText2, rText3, rText4, rText5, rText6, rText7, rText8, rText9, rText10, rText11, rText12, rText13, rText14, rText15, rText16 As String

End Module
