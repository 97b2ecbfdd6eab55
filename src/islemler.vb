' Saves grid or table rows as XML files in the design folder and loads them back into a grid. Each
' writer opens the file, writes a root Kolonlar element and calls its node helper once per row,
' which nests one Kolonlar element per row holding one child element per field. xmloku reads from
' the same path, so a name passed to either writer, without the extension, reloads under that same
' name. When loading fails, a grid named GridControl2 gets an empty table with the columns xmlyaz2
' writes.
Imports ObredexCommon

Public Class islemler

    Public Sub xmlyaz(grid As DevExpress.XtraGrid.Views.Grid.GridView, dosyaadi As String)
        Try
            ' Encoding.Default is the system's ANSI code page, so characters outside it may not
            ' survive a save and reload; an existing file of the same name is overwritten.
            Using writer As New Xml.XmlTextWriter(ObredexCommon.Islemler.Path.DizaynPath & "\" & dosyaadi & ".xml", System.Text.Encoding.Default)
                ' Passing True adds standalone="yes" to the XML declaration.
                writer.WriteStartDocument(True)
                writer.Formatting = Xml.Formatting.Indented
                writer.Indentation = 2
                writer.WriteStartElement("Kolonlar")
                ' DataRowCount counts only the view's data rows, so rows hidden by a filter are
                ' not written, and row handles 0 to count-1 follow the view's current sort.
                For i As Integer = 0 To grid.DataRowCount - 1
                    createNode(grid.GetRowCellValue(i, "modul").ToString.Trim, grid.GetRowCellValue(i, "sorgu").ToString.Trim, writer)
                Next
                writer.WriteEndElement()
                writer.WriteEndDocument()
            End Using
        Catch ex As Exception
            ' The caller reports the failure; the file is closed above either way.
            Throw
        End Try
    End Sub

    Private Sub createNode(modul As String, sorgu As String, writer As Xml.XmlTextWriter)
        Try
            ' The row element reuses the root's name, so ReadXml later infers a table named
            ' Kolonlar whose columns are the child elements.
            writer.WriteStartElement("Kolonlar")

            writer.WriteStartElement("modul")
            writer.WriteString(modul)
            writer.WriteEndElement()

            writer.WriteStartElement("sorgu")
            writer.WriteString(sorgu)
            writer.WriteEndElement()

            writer.WriteEndElement()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub xmlyaz2(dt As DataTable, dosyaadi As String)
        Try
            Using writer As New Xml.XmlTextWriter(ObredexCommon.Islemler.Path.DizaynPath & "\" & dosyaadi & ".xml", System.Text.Encoding.Default)
                writer.WriteStartDocument(True)
                writer.Formatting = Xml.Formatting.Indented
                writer.Indentation = 2
                writer.WriteStartElement("Kolonlar")
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' DURUM and VARSAYILAN must hold text convertible to Boolean, because createNode2
                    ' takes Boolean parameters; a blank flag is written as False.
                    createNode2(dt.Rows(i).Item("modul").ToString.Trim, If(dt.Rows(i).Item("DURUM").ToString.Trim = "", "False", dt.Rows(i).Item("DURUM").ToString.Trim), If(dt.Rows(i).Item("VARSAYILAN").ToString.Trim = "", "False", dt.Rows(i).Item("VARSAYILAN").ToString.Trim), dt.Rows(i).Item("DOSYAADI").ToString.Trim, dt.Rows(i).Item("ETIKETADI").ToString.Trim, writer)
                Next
                writer.WriteEndElement()
                writer.WriteEndDocument()
            End Using
        Catch ex As Exception
            ' The caller reports the failure; the file is closed above either way.
            Throw
        End Try
    End Sub

    Private Sub createNode2(modul As String, DURUM As Boolean, VARSAYILAN As Boolean, DOSYAADI As String, ETIKETADI As String, writer As Xml.XmlTextWriter)
        Try
            writer.WriteStartElement("Kolonlar")

            writer.WriteStartElement("modul")
            writer.WriteString(modul)
            writer.WriteEndElement()

            writer.WriteStartElement("DURUM")
            ' The Boolean is converted implicitly and written as the text True or False.
            writer.WriteString(DURUM)
            writer.WriteEndElement()

            writer.WriteStartElement("VARSAYILAN")
            writer.WriteString(VARSAYILAN)
            writer.WriteEndElement()

            writer.WriteStartElement("DOSYAADI")
            writer.WriteString(DOSYAADI)
            writer.WriteEndElement()

            writer.WriteStartElement("ETIKETADI")
            writer.WriteString(ETIKETADI)
            writer.WriteEndElement()

            writer.WriteEndElement()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub xmloku(dosyaadi As String, grid As DevExpress.XtraGrid.GridControl)
        Try
            Dim ds As New DataSet
            ' The path is built exactly as the writers build it, so dosyaadi must be given without
            ' ".xml".
            Using reader As Xml.XmlReader = Xml.XmlReader.Create(ObredexCommon.Islemler.Path.DizaynPath & "\" & dosyaadi & ".xml", New Xml.XmlReaderSettings())
                ds.ReadXml(reader)
            End Using
            ' Without a schema, ReadXml infers every column as String, so DURUM and VARSAYILAN
            ' come back as "True" or "False" text rather than Boolean.
            grid.DataSource = ds.Tables(0)

        Catch ex As Exception
            ' Clears the previous binding so that a failed load shows no leftover rows.
            grid.DataSource = ""
            If grid.Name = "GridControl2" Then
                Dim dt As New DataTable

                dt.Columns.Add("modul")
                ' Typed Boolean to match the flag values that createNode2 writes.
                dt.Columns.Add("DURUM", GetType(Boolean))
                dt.Columns.Add("VARSAYILAN", GetType(Boolean))
                dt.Columns.Add("DOSYAADI")
                dt.Columns.Add("ETIKETADI")
                grid.DataSource = dt
            End If

        End Try
    End Sub
End Class
