''' <summary>
''' Stores three command-line arguments in shared fields, the third as a one-element array, then
''' runs Form5 until closed.
''' </summary>
Module Module1
    Public sgfile As String
    Public dvmei As String
    Public fdmei As String
    Public sgzukei() As String
    Public i As Integer

    Sub Main(args As String())
        dvmei = args(0)
        fdmei = args(1)
        sgzukei = {args(2)}
        Application.Run(New Form5)
    End Sub
End Module
