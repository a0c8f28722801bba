''' <summary>
''' Builds a typed data set of CV rows in three ways: a full AddCVTableRow call, a NewCVTableRow
''' filled field by field, and a call with blanks. It then looks one row up and removes another by
''' its TCV1 key, writes the set to XML with its schema, and reads it into a fresh set. Show prints
''' the set after adding and after reloading.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New GalmeRexVipDS()
        ds.CVTable.AddCVTableRow(1, "Ana Lopez", New DateTime(1990, 5, 17), "Madrid", "Engineer", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New Byte() {137, 80, 78, 71})
        Dim row As GalmeRexVipDS.CVTableRow = ds.CVTable.NewCVTableRow()
        row.TCV1 = 2
        row.TCV2 = "Bo Chen"
        row.TCV3 = New DateTime(1985, 11, 2)
        ' Fields not set on this row, TCV4 onward, stay null, so Show prints "-" and 0 bytes for
        ' it.
        ds.CVTable.AddCVTableRow(row)
        ds.CVTable.AddCVTableRow(3, "Cy Diaz", New DateTime(2001, 1, 9), "Lyon", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Show("Added", ds)

        Dim found As GalmeRexVipDS.CVTableRow = ds.CVTable.FindByTCV1(2)
        Console.WriteLine("Found CV 2: {0}, born {1:yyyy-MM-dd}", found.TCV2, found.TCV3)

        ' FindByTCV1 returns Nothing for a missing key, so this depends on row 3 having been added
        ' above.
        ds.CVTable.RemoveCVTableRow(ds.CVTable.FindByTCV1(3))
        Console.WriteLine("Removed CV 3; FindByTCV1(3) is Nothing: {0}", ds.CVTable.FindByTCV1(3) Is Nothing)

        Dim xml As New StringWriter()
        ' WriteSchema puts the column definitions into the text beside the rows, including the
        ' byte-array column.
        ds.WriteXml(xml, Data.XmlWriteMode.WriteSchema)
        Dim loaded As New GalmeRexVipDS()
        loaded.ReadXml(New StringReader(xml.ToString()))
        Show("Read back from XML", loaded)
    End Sub

    Private Sub Show(title As String, ds As GalmeRexVipDS)
        Console.WriteLine("{0}: {1} CVs", title, ds.CVTable.Count)
        For Each cv As GalmeRexVipDS.CVTableRow In ds.CVTable
            ' The If checks guard the nullable columns because reading a null TCV4 or TCV17
            ' through its property throws.
            Console.WriteLine("  {0}  {1}  {2:yyyy-MM-dd}  {3}  picture: {4} bytes", cv.TCV1, cv.TCV2, cv.TCV3,
                              If(cv.IsTCV4Null(), "-", cv.TCV4), If(cv.IsTCV17Null(), 0, cv.TCV17.Length))
        Next
    End Sub

End Module
