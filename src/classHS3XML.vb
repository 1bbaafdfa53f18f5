Imports System
Imports System.Xml
Imports System.Text
Imports System.IO
Public Class classHS3XML

    ''' <summary>
    ''' Each call recreates HS3data.xml in the startup folder with only TempUnit, so any other
    ''' element in the file is lost. Write errors are not caught here and reach the caller.
    ''' </summary>
    Public Sub WriteXML(ByVal Tunit As String)
        Dim PP As String = Application.StartupPath
        Dim Writer As XmlTextWriter = New XmlTextWriter(PP & "\HS3data.xml", System.Text.Encoding.UTF8)
        Writer.Formatting = Formatting.Indented
        Writer.WriteStartDocument(True)
        Writer.WriteStartElement("Parameters")
        Writer.WriteElementString("TempUnit", Tunit)
        Writer.WriteEndElement()
        Writer.WriteEndDocument()
        Writer.Close()
    End Sub

    Public Function ReadXML(ByVal WhichElement As String) As String
        Dim xmlReader As XmlTextReader = Nothing
        Try
            Dim PP As String = Application.StartupPath
            Dim S As String = ""
            xmlReader = New XmlTextReader(PP & "\HS3data.xml")
            ' With no resolver, no external DTDs or entities are fetched while reading.
            xmlReader.XmlResolver = Nothing
            While (xmlReader.Read())
                Select Case xmlReader.NodeType
                    Case XmlNodeType.Element
                        If xmlReader.Name = WhichElement Then
                            ' The element's text is held in the next node, so read once more
                            ' before taking Value.
                            xmlReader.Read()
                            ReadXML = xmlReader.Value
                            Exit Function
                        End If
                End Select
            End While
        Catch ex As Exception
            ' Any exception, including a missing file, is reported here and passed on, so that
            ' frmCONNECT falls back to its defaults.
            MsgBox("Could not find XML file HS3data.xml", MsgBoxStyle.Critical, "XML file")
            Throw
        Finally
            ' The file is closed on every path, so that it can be written again.
            If xmlReader IsNot Nothing Then xmlReader.Close()
        End Try
        ' Also reached when no element has that name.
        ReadXML = Nothing
    End Function


End Class
