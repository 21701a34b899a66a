''' <summary>
''' Builds a typed novedades table in memory and adds two rows to it. The first row comes through
''' the overload that takes every value, and the second is filled field by field with its optional
''' values never set. The first row is then looked up by its Id and printed, and the whole data set
''' is written to the console as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New PersonalNovedadesDataSet()
        Dim novedades = ds.PersonalNovedades
        Dim empleado = Guid.NewGuid(), operador = Guid.NewGuid()

        ' A novedad with every value.
        Dim horasExtra = novedades.AddPersonalNovedadesRow(Guid.NewGuid(), empleado, 1, 105, 8, 11, 2026, 2500.0F, 20000.0F,
            Guid.NewGuid(), Date.Today, operador, Date.Today, operador)

        ' A novedad with its optional values (Cantidad, Total, LiquidacionPersonalId, modification) left empty.
        Dim adelanto = novedades.NewPersonalNovedadesRow()
        ' The row is detached until AddPersonalNovedadesRow(row), and fields never assigned stay
        ' null.
        adelanto.Id = Guid.NewGuid()
        adelanto.PersonalId = empleado
        adelanto.TipoNovedad = 2
        adelanto.ConceptoId = 310
        adelanto.MesImputacion = 11
        adelanto.AnioImputacion = 2026
        adelanto.Importe = 15000.0F
        adelanto.FechaAlta = Date.Today
        adelanto.OperadorAltaId = operador
        novedades.AddPersonalNovedadesRow(adelanto)

        Dim found = novedades.FindById(horasExtra.Id)
        ' Total prints 20000 as it was passed in, which matches 8 x 2500.
        Console.WriteLine("Novedad {0}: concepto {1}, {2} x {3} = {4}, imputada a {5}/{6}",
            found.Id, found.ConceptoId, found.Cantidad, found.Importe, found.Total, found.MesImputacion, found.AnioImputacion)

        ' The default WriteXml mode writes the data without the schema.
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
