''' <summary>
''' Builds a typed entity dataset with two rows, prints them, looks one up by its two-part key and
''' round-trips the set through an XML file. The first row is added with every field given by
''' position. The second gets only its key and name through a detached new row. Writing the schema
''' along with the data lets a fresh dataset read the file back.
''' </summary>
Module Program
    Sub Main(args As String())
        ' The first command-line argument names the file; without one, a file in the working
        ' directory is used.
        Dim archivo = If(args.Length > 0, args(0), "entidades.xml")
        Dim ds As New s00EntidadesDataSet()
        ds.s00Entidades.Adds00EntidadesRow(1D, 10D, "4.1.01", "Perez Juan", "San Martin 120", "4411-2233", Nothing, Nothing, 2D, 35D, 12.5F, Date.Now, CByte(1), "admin")
        ' A new row stays detached until it is added, so both key columns must be set before the
        ' add.
        Dim nueva = ds.s00Entidades.News00EntidadesRow()
        nueva.EntidadTipo = 2D
        nueva.Entidad_Id = 20D
        nueva.cDescrip = "Gomez SA"
        ds.s00Entidades.Adds00EntidadesRow(nueva)

        For Each fila As s00EntidadesDataSet.s00EntidadesRow In ds.s00Entidades
            Console.WriteLine($"{fila.EntidadTipo}/{fila.Entidad_Id}: {fila.cDescrip}")
        Next

        ' Arguments follow the key order, type first and id second; a pair with no row returns
        ' Nothing.
        Dim perez = ds.s00Entidades.FindByEntidadTipoEntidad_Id(1D, 10D)
        Console.WriteLine($"Found {perez.EntidadTipo}/{perez.Entidad_Id}: {perez.cDescrip}, cta {perez.Cta}, {perez.Domicilio}")
        ' Tel2 is checked first because reading a null typed column throws instead of returning
        ' Nothing.
        Console.WriteLine($"  Tel1 {perez.Tel1}, Tel2 {If(perez.IsTel2Null(), "(not set)", perez.Tel2)}, mutual {perez.nMutual}%")
        Console.WriteLine($"  saved {perez.FeGr:g} at branch {perez.SucGr} by {perez.OpeGr}")

        ds.WriteXml(archivo, XmlWriteMode.WriteSchema)
        Dim leido As New s00EntidadesDataSet()
        leido.ReadXml(archivo)
        Console.WriteLine($"{leido.s00Entidades.Count} entities came back from {archivo}")
    End Sub
End Module
