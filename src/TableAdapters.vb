Imports System.IO

''' <summary>
''' Shared by the 19 TableAdapters of the F and t tables: Fill loads the rows of the table's
''' data file, Resources\&lt;table name&gt;.csv beside the program, one row a line, the columns
''' separated by semicolons and kept as text, as the typed tables hold them.
''' </summary>
Public Class CsvTableAdapter
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' When False, Fill appends to the rows already there, so filling twice from the same file
    ''' leaves every row in the table twice; True empties the table first.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    ''' <summary>
    ''' Returns only the number of rows this call added, not the table's total. If the file is
    ''' missing, File.ReadAllLines throws and nothing catches it, and by then the table may already
    ''' have been cleared.
    ''' </summary>
    Public Function Fill(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then
            dataTable.Clear()
        End If
        ' The file is chosen by the table's TableName, not by the adapter class: a table named
        ' ftable8 reads Resources\ftable8.csv under Application.StartupPath.
        Dim dosya As String = Path.Combine(Application.StartupPath, "Resources", dataTable.TableName & ".csv")
        Dim eklenen As Integer = 0
        For Each satir As String In File.ReadAllLines(dosya)
            ' Only lines that are exactly empty are skipped; a line of spaces becomes a row with
            ' one field.
            If satir <> "" Then
                ' Fields fill the columns in order and empty fields are kept, so 5;;2 gives 5, an
                ' empty string and 2. A line with fewer fields than columns leaves the other
                ' columns at their default, and one with more makes Rows.Add throw.
                dataTable.Rows.Add(satir.Split(";"c))
                eklenen += 1
            End If
        Next
        Return eklenen
    End Function
End Class

''' <summary>
''' The F tables that have no generated DataSet: one table of the columns sd, 0,1, 0,05, 0,025,
''' 0,01 and 0,005 as text, like the generated ones.
''' </summary>
Public Class FtableDataSet
    Inherits DataSet

    ''' <summary>
    ''' Adds the table with its six text columns to this DataSet; a repeated name would make
    ''' Tables.Add throw. Subclasses call it from field initializers, so it runs once per instance.
    ''' </summary>
    Protected Function NewTable(ByVal tableName As String) As DataTable
        Dim tablo As DataTable = Tables.Add(tableName)
        For Each sutun As String In {"sd", "0,1", "0,05", "0,025", "0,01", "0,005"}
            tablo.Columns.Add(sutun, GetType(String))
        Next
        Return tablo
    End Function
End Class

''' <summary>
''' Each subclass holds one table named like its csv file. The number in the class name differs from
''' the table's, as _ftable3_120DataSet5 holds ftable8.
''' </summary>
Public Class _ftable3_120DataSet : Inherits FtableDataSet
    Public ReadOnly ftable3 As DataTable = NewTable("ftable3")
End Class
Public Class _ftable3_120DataSet5 : Inherits FtableDataSet
    Public ReadOnly ftable8 As DataTable = NewTable("ftable8")
End Class
Public Class _ftable3_120DataSet6 : Inherits FtableDataSet
    Public ReadOnly ftable9 As DataTable = NewTable("ftable9")
End Class
Public Class _ftable3_120DataSet9 : Inherits FtableDataSet
    Public ReadOnly ftable15 As DataTable = NewTable("ftable15")
End Class
Public Class _ftable3_120DataSet10 : Inherits FtableDataSet
    Public ReadOnly ftable20 As DataTable = NewTable("ftable20")
End Class
Public Class _ftable3_120DataSet11 : Inherits FtableDataSet
    Public ReadOnly ftable24 As DataTable = NewTable("ftable24")
End Class
Public Class _ftable3_120DataSet15 : Inherits FtableDataSet
    Public ReadOnly ftable120 As DataTable = NewTable("ftable120")
End Class

Namespace ftable1DataSetTableAdapters
    ''' <summary>
    ''' The adapters add nothing to CsvTableAdapter; each namespace is its DataSet's class name
    ''' followed by TableAdapters.
    ''' </summary>
    Public Class ftable1TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace ftable2DataSetTableAdapters
    Public Class ftable2TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace ttableDataSetTableAdapters
    Public Class ttableTableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSetTableAdapters
    Public Class ftable3TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet1TableAdapters
    Public Class ftable4TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet2TableAdapters
    Public Class ftable5TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet3TableAdapters
    Public Class ftable6TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet4TableAdapters
    Public Class ftable7TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet5TableAdapters
    Public Class ftable8TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet6TableAdapters
    Public Class ftable9TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet7TableAdapters
    Public Class ftable10TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet8TableAdapters
    Public Class ftable12TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet9TableAdapters
    Public Class ftable15TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet10TableAdapters
    Public Class ftable20TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet11TableAdapters
    Public Class ftable24TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet12TableAdapters
    Public Class ftable30TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet13TableAdapters
    Public Class ftable40TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet14TableAdapters
    Public Class ftable60TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
Namespace _ftable3_120DataSet15TableAdapters
    Public Class ftable120TableAdapter : Inherits CsvTableAdapter : End Class
End Namespace
