Imports System.IO
Imports System.Xml

''' <summary>
''' Writes the file the program reads a site's reports from, for one time span, in a working folder of
''' the tests' own: a list of items whose element names are the ones the report parsers look for.
''' Each test writes the files of sites of its own.
''' </summary>
Public Module Reports
    Public ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "reports-" & Process.GetCurrentProcess().Id)).FullName

    ''' <summary>Each row is a title, a count, a share and a url.</summary>
    Public Sub Write(siteId As String, siteKey As String, span As Integer, ParamArray rows As String())
        Environment.CurrentDirectory = Folder
        Using writer = XmlWriter.Create(Path.Combine(Folder, siteId & siteKey & a.clicky.timeSpan(span) & a.clicky.miscInfo))
            writer.WriteStartElement("response")
            For Each row In rows
                Dim fields = row.Split(","c)
                writer.WriteStartElement(a.clicky.Decode("mŷɧͬ"))
                writer.WriteElementString(a.clicky.Decode("qŭɷͮѤ"), fields(0))
                writer.WriteElementString("v", fields(1))
                writer.WriteElementString("p", fields(2))
                writer.WriteElementString("u", fields(3))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
        End Using
    End Sub
End Module
