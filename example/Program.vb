''' <summary>
''' Prints clsSecurity's password and firm values, first setting Developer from the first
''' command-line argument when one is given.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim security As New clsSecurity
        If args.Length > 0 Then security.Developer = args(0)
        Console.WriteLine(security.DataSourcePassword)
        Console.WriteLine(security.Firm)
        Console.WriteLine(security.FirmEn)
    End Sub
End Module
