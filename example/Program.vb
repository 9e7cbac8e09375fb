''' <summary>
''' Adds three employee rows to a typed dataset, nulls the last row's home phone, then prints the
''' whole dataset as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New NorthwindDataSet()
        ds.NorthwindDataSetTable.AddNorthwindDataSetTableRow("Davolio", "Nancy", "(206) 555-9857")
        ds.NorthwindDataSetTable.AddNorthwindDataSetTableRow("Fuller", "Andrew", "(206) 555-9482")
        ds.NorthwindDataSetTable.AddNorthwindDataSetTableRow("Leverling", "Janet", "").SetHomePhoneNull()
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
