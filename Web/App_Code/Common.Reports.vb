Imports System.IO

Namespace Passwordstate

    Partial Public Class Common

        ''' <summary>
        ''' Writes the rows of a report as CSV to Output: the non-empty heading lines first, then the column names and the rows,
        ''' without the ExcludeColumns. Dates are written in DateFormat ("G", "g", "d"). Unless ToFile, the response becomes a
        ''' CSV download; EndResponse ends the response after it, so no page markup follows the CSV.
        ''' </summary>
        Public Shared Sub CreateCSVfile(ToFile As Boolean, Data As DataTable, DateFormat As String,
                                        Heading1 As String, Heading2 As String, Heading3 As String, Heading4 As String, Heading5 As String,
                                        Heading6 As String, Heading7 As String, Heading8 As String, Heading9 As String, Heading10 As String,
                                        Output As TextWriter, EndResponse As Boolean, ExcludeColumns As String())
            Dim Response As HttpResponse = HttpContext.Current?.Response
            If Not ToFile Then
                Response.Clear()
                Response.ContentType = "text/csv"
                Response.AddHeader("Content-Disposition", "attachment; filename=Report_" & Now.ToString("yyyyMMdd_HHmmss") & ".csv")
            End If
            For Each Heading As String In {Heading1, Heading2, Heading3, Heading4, Heading5, Heading6, Heading7, Heading8, Heading9, Heading10}
                If Heading <> "" Then Output.WriteLine(CSVField(Heading))
            Next
            Dim Columns As DataColumn() = Data.Columns.Cast(Of DataColumn)().Where(Function(c) Not ExcludeColumns.Contains(c.ColumnName)).ToArray()
            Output.WriteLine(String.Join(",", Columns.Select(Function(c) CSVField(c.ColumnName))))
            For Each Row As DataRow In Data.Rows
                Output.WriteLine(String.Join(",", Columns.Select(Function(c) CSVField(FormatValue(Row(c), DateFormat)))))
            Next
            If EndResponse Then Response.End()
        End Sub

        Private Shared Function FormatValue(Value As Object, DateFormat As String) As String
            Dim AsDate As DateTime
            If TypeOf Value Is DateTime Then Return CDate(Value).ToString(DateFormat)
            If TypeOf Value Is String AndAlso DateTime.TryParseExact(Value, {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, AsDate) Then Return AsDate.ToString(DateFormat)
            Return "" & Value.ToString()
        End Function

        Private Shared Function CSVField(Text As String) As String
            If Text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return Text
            Return """" & Text.Replace("""", """""") & """"
        End Function

    End Class

End Namespace
