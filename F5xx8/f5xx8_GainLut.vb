''' <summary>
''' Loads a gain lookup table from a comma-separated text file into a dictionary that maps each
''' index to its gain. Assigning lutFileName does all the work: it parses the file into a new table,
''' and only if enough rows were read does it replace lut, the size and the stored name. A missing
''' file throws to the caller, while parse errors are shown in a message box instead. The
''' parameterless constructor starts with an empty table.
''' </summary>
Public Class f5xx8_GainLut
    Public ReadOnly Property MIN_NUM_ENTRIES As UShort = 30
    Private _lutFileName As String = ""
    Public lut As Dictionary(Of Integer, UInteger)
    Private parent As Form
    Private Property pvt_lutSize As UInteger = 0
    Private Const COLUMN_COUNT As UInt32 = 2
    Private Const MIN_ROW_COUNT As UInt32 = 30

    Public ReadOnly Property lutSize As UInteger
    Get
        Return Me.pvt_lutSize
    End Get
    End Property

    Public Property lutFileName As String
    Get
        Return _lutFileName
    End Get
    Set(value As String)
        Dim lineNumber As UInteger = 0
        Dim rowCount As UInteger = 0
        If Not FileIO.FileSystem.FileExists(value) Then
            Throw New Exception("LUT File Not Found" & vbCrLf & value)
        End If
        Try
            Dim table As New Dictionary(Of Integer, UInteger)
            Using reader As New IO.StreamReader(value)
            Dim line As String
            Do
                lineNumber += 1UI
                line = reader.ReadLine()
                ' Skips blank lines, lines starting with // or #, and lines without a comma; the
                ' null check covers the final ReadLine at end of file.
                If Not IsNothing(line) AndAlso Not line.StartsWith("//") AndAlso Not line.StartsWith("#") AndAlso line <> "" AndAlso line.Contains(",") Then
                    Dim columns As String() = line.Split(","c)
                    If Not IsNothing(columns) Then
                        If columns.Length <> COLUMN_COUNT Then
                            Throw New Exception(String.Format("Incorrect number of columns. For Gain LUT each row must contain exactly {0} columns.", COLUMN_COUNT))
                        End If
                        ' A row is counted once its column count passes, even if a column then
                        ' fails to parse and the row is dropped, so rowCount can exceed the table
                        ' size.
                        rowCount += 1UI
                        Dim index As UShort
                        Dim indexParsed As Boolean = UShort.TryParse(columns(0), index)
                        Dim gain As UInteger
                        Dim gainParsed As Boolean = UInteger.TryParse(columns(1), gain)
                        If indexParsed Then
                            If gainParsed Then
                                ' A repeated index overwrites the earlier gain, e.g. rows "3,10"
                                ' then "3,20" leave lut(3) = 20.
                                table(CInt(index)) = gain
                            End If
                        End If
                    End If
                End If
            Loop While line IsNot Nothing
            End Using
            If rowCount < MIN_ROW_COUNT Then
                Throw New Exception(String.Format("Incorrect number of rows. For gain table must contain at least {0} rows.", MIN_ROW_COUNT))
            End If
            ' Reached only on success; after any exception the previous lut, size and name are
            ' kept.
            _lutFileName = value
            pvt_lutSize = CUInt(table.Count)
            lut = table
        Catch ex As Exception
            Using New CenteredMessageBox(parent)
                MessageBox.Show(String.Format("Exception in loading the gain lookup table on line number {0}." & vbCrLf & "{1}" & vbCrLf & "{2}", lineNumber, value, ex.Message))
            End Using
        End Try
    End Set
    End Property

    Sub New(ByRef fileName As String, ByVal parentForm As Form)
        Me.parent = parentForm
        ' parent is set first because the loader's error message box uses it.
        Me.lutFileName = fileName
    End Sub

    Sub New()
        Me.lut = New Dictionary(Of Integer, UInteger)
    End Sub
End Class
