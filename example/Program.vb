' Keeps contacts in an XML file: dotnet run --project example -- FILE "Denominacion;Email;Celular" ...
Module Program
    Function Main(args As String()) As Integer
        ' With no arguments the program prints usage to standard error and returns 1 without
        ' creating or reading any file.
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: FILE ""Denominacion;Email;Celular"" ...")
            Return 1
        End If
        Dim file = args(0)
        Dim contactos As New ContactosDataSet()
        ' A missing file starts an empty set; an existing one is loaded first so the new arguments
        ' add to the saved contacts instead of replacing them.
        If IO.File.Exists(file) Then contactos.ReadXml(file)

        For Each argument In args.Skip(1)
            Dim fields = argument.Split(";"c)
            Dim row = contactos.Contactos.NewContactosRow()
            row.Id = Guid.NewGuid()
            If fields.Length > 0 AndAlso fields(0) <> "" Then row.Denominacion = fields(0)
            If fields.Length > 1 AndAlso fields(1) <> "" Then row.Email = fields(1)
            If fields.Length > 2 AndAlso fields(2) <> "" Then row.Celular = fields(2)
            contactos.Contactos.AddContactosRow(row)
        Next
        ' WriteSchema puts the schema in the file, so a later run can ReadXml it back into the
        ' typed set.
        contactos.WriteXml(file, XmlWriteMode.WriteSchema)

        For Each contacto As ContactosDataSet.ContactosRow In contactos.Contactos
            ' Null columns print as empty text, because reading a null typed property throws
            ' StrongTypingException.
            Console.WriteLine(String.Join(";", contacto.Id,
                If(contacto.IsDenominacionNull(), "", contacto.Denominacion),
                If(contacto.IsEmailNull(), "", contacto.Email),
                If(contacto.IsCelularNull(), "", contacto.Celular)))
        Next
        Return 0
    End Function
End Module
