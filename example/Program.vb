' Reads customers from standard input, one a line as FirstName,LastName,
' and writes them as the Customers dataset's XML to standard output.
Module Program
    Sub Main()
        Dim ds As New Customers()
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            Dim parts() As String = line.Split(New Char() {","c}, 2)
            ds._Customers.AddCustomersRow(parts(0), If(parts.Length > 1, parts(1), Nothing))
            line = Console.ReadLine()
        Loop
        ds.WriteXml(Console.Out)
    End Sub
End Module
