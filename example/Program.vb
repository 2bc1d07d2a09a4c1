''' <summary>
''' Builds an operator table by adding one row with every column and one with only its key and user
''' name, then looks a row up, checks an unset column and writes XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New OperadoresDataSet()
        Dim ana = ds.Operadores.AddOperadoresRow(Guid.NewGuid(), "ana", "secreta", Date.Today, Date.Today.AddYears(1),
                                                 Guid.NewGuid(), Date.Now, 1, Guid.NewGuid(), Date.Now, Guid.NewGuid(), 1)
        Dim bruno = ds.Operadores.NewOperadoresRow()
        bruno.Id = Guid.NewGuid()
        bruno.Usuario = "bruno"
        ds.Operadores.AddOperadoresRow(bruno)

        Console.WriteLine("Found: " & ds.Operadores.FindById(ana.Id).Usuario)
        Console.WriteLine("bruno has no Clave: " & bruno.IsClaveNull())
        ds.WriteXml(Console.Out)
    End Sub
End Module
