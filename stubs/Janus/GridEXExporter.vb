' Stand-in for the Janus grid exporter (GridEXExporter), written from this program's callers.
' It writes the grid's shown records and visible columns as an Excel XML workbook
' (SpreadsheetML), which Excel opens.
Imports System.Globalization
Imports System.IO
Imports System.Xml

Namespace Janus.Windows.GridEX.Export

    Public Class GridEXExporter
        Inherits Component

        Private Const SpreadsheetNs As String = "urn:schemas-microsoft-com:office:spreadsheet"

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property GridEX() As Janus.Windows.GridEX.GridEX

        ''' <summary>
        ''' Writes a header row of the visible columns' captions (in display order), then one row per
        ''' shown record. Numbers, dates and booleans keep their type; value lists give their text.
        ''' The stream is left open.
        ''' </summary>
        Public Sub Export(ByVal stream As Stream)
            If GridEX Is Nothing Then Throw New InvalidOperationException("GridEX is not set.")
            Dim columns As New List(Of GridEXColumn)
            For Each c As GridEXColumn In GridEX.RootTable.Columns
                If c.Visible Then columns.Add(c)
            Next
            columns.Sort(Function(a As GridEXColumn, b As GridEXColumn) a.Position.CompareTo(b.Position))

            Dim settings As New XmlWriterSettings()
            settings.Indent = True
            settings.CloseOutput = False
            settings.Encoding = New System.Text.UTF8Encoding(False)
            Using w As XmlWriter = XmlWriter.Create(stream, settings)
                w.WriteStartDocument()
                w.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                w.WriteStartElement("", "Workbook", SpreadsheetNs)
                w.WriteAttributeString("xmlns", "ss", Nothing, SpreadsheetNs)

                w.WriteStartElement("", "Styles", SpreadsheetNs)
                w.WriteStartElement("", "Style", SpreadsheetNs)
                w.WriteAttributeString("ss", "ID", SpreadsheetNs, "header")
                w.WriteStartElement("", "Font", SpreadsheetNs)
                w.WriteAttributeString("ss", "Bold", SpreadsheetNs, "1")
                w.WriteEndElement()
                w.WriteEndElement()
                w.WriteStartElement("", "Style", SpreadsheetNs)
                w.WriteAttributeString("ss", "ID", SpreadsheetNs, "date")
                w.WriteStartElement("", "NumberFormat", SpreadsheetNs)
                w.WriteAttributeString("ss", "Format", SpreadsheetNs, "General Date")
                w.WriteEndElement()
                w.WriteEndElement()
                w.WriteEndElement()

                w.WriteStartElement("", "Worksheet", SpreadsheetNs)
                w.WriteAttributeString("ss", "Name", SpreadsheetNs, "Sheet1")
                w.WriteStartElement("", "Table", SpreadsheetNs)

                w.WriteStartElement("", "Row", SpreadsheetNs)
                For Each c As GridEXColumn In columns
                    WriteCell(w, c.Caption, "header")
                Next
                w.WriteEndElement()

                For Each r As GridEXRow In GridEX.GetDataRows()
                    w.WriteStartElement("", "Row", SpreadsheetNs)
                    For Each c As GridEXColumn In columns
                        Dim v As Object = r.Cells(c).Value
                        If c.HasValueList AndAlso c.ValueList.Count > 0 Then v = c.GetText(v)
                        WriteCell(w, v, Nothing)
                    Next
                    w.WriteEndElement()
                Next

                w.WriteEndElement()
                w.WriteEndElement()
                w.WriteEndElement()
                w.WriteEndDocument()
            End Using
        End Sub

        Private Shared Sub WriteCell(ByVal w As XmlWriter, ByVal value As Object, ByVal style As String)
            w.WriteStartElement("", "Cell", SpreadsheetNs)
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse TypeOf value Is Byte() Then
                w.WriteEndElement()
                Return
            End If
            Dim type As String = "String"
            Dim text As String
            If TypeOf value Is Boolean Then
                type = "Boolean"
                text = If(CBool(value), "1", "0")
            ElseIf TypeOf value Is Date Then
                type = "DateTime"
                text = CDate(value).ToString("yyyy-MM-dd\THH:mm:ss.fff", CultureInfo.InvariantCulture)
                If style Is Nothing Then style = "date"
            ElseIf TypeOf value Is Byte OrElse TypeOf value Is SByte OrElse TypeOf value Is Short OrElse TypeOf value Is UShort _
                OrElse TypeOf value Is Integer OrElse TypeOf value Is UInteger OrElse TypeOf value Is Long OrElse TypeOf value Is ULong _
                OrElse TypeOf value Is Single OrElse TypeOf value Is Double OrElse TypeOf value Is Decimal Then
                type = "Number"
                text = Convert.ToString(value, CultureInfo.InvariantCulture)
            Else
                text = Convert.ToString(value, CultureInfo.CurrentCulture)
            End If
            If style IsNot Nothing Then w.WriteAttributeString("ss", "StyleID", SpreadsheetNs, style)
            w.WriteStartElement("", "Data", SpreadsheetNs)
            w.WriteAttributeString("ss", "Type", SpreadsheetNs, type)
            w.WriteString(text)
            w.WriteEndElement()
            w.WriteEndElement()
        End Sub

    End Class

End Namespace
