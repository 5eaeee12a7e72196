Module Program

    ' Registers a student, a book and a loan of that book to that student in a
    ' DataSet16 kept in an XML file, then lists every loan in the file.
    Function Main(ByVal args() As String) As Integer
        If args.Length < 3 Then
            Console.WriteLine("usage: dotnet run --project example -- <file.xml> <student> <book>")
            Return 1
        End If
        Dim file As String = args(0)
        Dim student As String = args(1)
        Dim book As String = args(2)
        Dim today As String = DateTime.Today.ToString("yyyy-MM-dd")

        Dim ds As New DataSet16()
        If IO.File.Exists(file) Then
            ds.ReadXml(file)
        End If

        ds.T_Alumnos.AddT_AlumnosRow("2026", student, "", "", "", "", "example", today)
        ds.T_Inventario.AddT_InventarioRow("2026", book, "", "", "1", "", "", "", "", "", "example", today)
        ds.T_Prestamos.AddT_PrestamosRow("2026", student, "", "", "", "", "", book, "", "", "", "example", today)
        ds.WriteXml(file, Data.XmlWriteMode.WriteSchema)

        For Each loan As DataSet16.T_PrestamosRow In ds.T_Prestamos
            Console.WriteLine("{0}  {1}  {2}", loan.No_Prestamo, loan.Nombre_del_Alumno, loan.Nombre_del_Libro)
        Next
        Return 0
    End Function

End Module
