''' <summary>
''' Prints StrLeft and StrRight of the first argument, using the second as the count, from
''' ConsumSetup and then from ConsumUp; it needs two arguments.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim Length As Integer = CInt(args(1))
        Console.WriteLine(ConsumSetup.Module1.StrLeft(args(0), Length))
        Console.WriteLine(ConsumSetup.Module1.StrRight(args(0), Length))
        Console.WriteLine(ConsumUp.Module1.StrLeft(args(0), Length))
        Console.WriteLine(ConsumUp.Module1.StrRight(args(0), Length))
    End Sub
End Module
