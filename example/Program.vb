Imports System.IO

' Keeps a list of settings rows in an XML file and prints them.
Module Program

    Function Main(args As String()) As Integer
        ' The program accepts either just the file path or the path plus exactly three row values;
        ' any other argument count prints usage and returns 1.
        If args.Length <> 1 AndAlso args.Length <> 4 Then
            Console.WriteLine("usage: smtpSRV.Example.exe <settings.xml> [<Column1> <ServerName> <TEST>]")
            Return 1
        End If

        Dim path = args(0)
        Dim settings As New dstSettings()
        ' A missing file is not an error: the program starts from an empty dataset, and the file
        ' is created only if a row is added.
        If File.Exists(path) Then
            settings.ReadXml(path)
        End If

        If args.Length = 4 Then
            settings.dstTable.AdddstTableRow(args(1), args(2), args(3))
            ' The file is rewritten only when a row was added, and the schema is stored in it
            ' along with the data.
            settings.WriteXml(path, XmlWriteMode.WriteSchema)
        End If

        For Each row As dstSettings.dstTableRow In settings.dstTable
            ' Reading a null column through its typed property throws, so each column is
            ' null-checked first and printed as an empty string.
            Console.WriteLine(String.Join(vbTab,
                If(row.IsColumn1Null(), "", row.Column1),
                If(row.IsServerNameNull(), "", row.ServerName),
                If(row.IsTESTNull(), "", row.TEST)))
        Next
        Return 0
    End Function
End Module
