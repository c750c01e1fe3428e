' Loads a fast beam steering lookup table from comma-separated text and serves phase and gain
' entries keyed by polarity, channel and index. Setting lutFileName parses the file into a fresh
' nested dictionary and checks that exactly 8192 five-column rows were parsed. Only after that
' does it replace the live table, the stored name and lutSize, so a failed load keeps the previous
' table. GetLookupTableEntry, Contains and Update throw while lutSize is zero, which holds until
' the first successful load.
Imports F5xx8_DLL.F5xx8_DLL

Public Class f5xx8_FastBeamSteeringLut
    Private _NUM_CHANNELS As Byte = 4
    Private _NUM_POLARITIES As Byte = 2
    Private _NUM_ENTRIES As UInt16 = 1024
    Private _lutFileName As String = ""
    ''' <summary>
    ''' Nested as polarity, then channel, then row index, each mapping to one LutEntry.
    ''' </summary>
    Private lut As Dictionary(Of Byte, Dictionary(Of Byte, Dictionary(Of UInt16, LutEntry)))
    ''' <summary>
    ''' Set only by the two-argument constructor; used to center the load-error message box.
    ''' </summary>
    Private parent As Form
    Private Const COLUMN_COUNT As UInt32 = 5
    ''' <summary>
    ''' Rows expected per file: 2 polarities × 4 channels × 1024 entries.
    ''' </summary>
    Private Const ROW_COUNT As UInt32 = 8192

    Public ReadOnly Property NUM_CHANNELS As Byte
        Get
            Return _NUM_CHANNELS
        End Get
    End Property
    Public ReadOnly Property NUM_POLARITIES As Byte
        Get
            Return _NUM_POLARITIES
        End Get
    End Property
    Public ReadOnly Property NUM_ENTRIES As UInt16
        Get
            Return _NUM_ENTRIES
        End Get
    End Property
    ''' <summary>
    ''' After a load, the number of distinct indices under polarity 0, channel 0; zero means no
    ''' table is loaded.
    ''' </summary>
    Public Property lutSize As UInt32 = 0

    Public Property lutFileName As String
        Get
            Return _lutFileName
        End Get
        Set(value As String)
            Dim lineNum As UInt32 = 0
            Dim numParsedLines As UInt32 = 0
            ' This check sits outside the Try, so a missing file throws without the message box.
            If Not FileIO.FileSystem.FileExists(value) Then
                Throw New Exception("LUT File Not Found" & vbNewLine & value)
            End If
            Try

                ' Built aside so that any failure below leaves the live table untouched.
                Dim tempLut As New Dictionary(Of Byte, Dictionary(Of Byte, Dictionary(Of UInt16, F5xx8_DLL.F5xx8_DLL.LutEntry)))
                ' Pre-creates buckets for polarities 0–1 and channels 0–3 only; a row naming any
                ' other value raises KeyNotFoundException at the store and aborts the load.
                For hv As Byte = 0 To NUM_POLARITIES - 1
                    tempLut(hv) = New Dictionary(Of Byte, Dictionary(Of UInt16, LutEntry))
                    For ch As Byte = 0 To NUM_CHANNELS - 1
                        tempLut(hv)(ch) = New Dictionary(Of UInt16, LutEntry)
                    Next
                Next
                'fetch lut file & Load Table
                Using sr As New System.IO.StreamReader(value)
                Dim nextLine As String
                Do
                    ' Counts every physical line, comments and blanks included, so the error box
                    ' reports the file line where parsing stopped.
                    lineNum += 1
                    nextLine = sr.ReadLine()
                    If Not IsNothing(nextLine) Then
                        ' Lines starting with "//" or "#", empty lines and lines without a comma
                        ' are skipped and do not count as rows.
                        If Not nextLine.StartsWith("//") Then
                            If Not nextLine.StartsWith("#") Then
                                If Not nextLine = "" Then
                                    If nextLine.Contains(",") Then 'could be a line of data
                                        Dim parts As String() = nextLine.Split(","c)
                                        If Not IsNothing(parts) Then
                                            ' A comma-bearing line with any other field count
                                            ' aborts the whole load.
                                            If parts.Length = COLUMN_COUNT Then
                                                ' Counted before field parsing, so a row with an
                                                ' unparsable field still counts toward 8192 but is
                                                ' not stored.
                                                numParsedLines += 1
                                                Dim index As UInt16
                                                Dim parseIndexSuccess As Boolean = UInt16.TryParse(parts(0), index)
                                                Dim hv As Byte
                                                Dim parseHvSuccess As Boolean = Byte.TryParse(parts(1), hv)
                                                Dim ch As Byte
                                                Dim parseChSuccess As Boolean = Byte.TryParse(parts(2), ch)
                                                Dim phase As Byte
                                                Dim parsePhaseSuccess As Boolean = Byte.TryParse(parts(3), phase)
                                                Dim gain As Byte
                                                Dim parseGainSuccess As Boolean = Byte.TryParse(parts(4), gain)
                                                ' All five fields must parse; otherwise the row is
                                                ' silently dropped.
                                                If parseIndexSuccess Then
                                                    If parseChSuccess Then
                                                        If parseHvSuccess Then
                                                            If parsePhaseSuccess Then
                                                                If parseGainSuccess Then
                                                                    Dim newEntry As New LutEntry
                                                                    newEntry.phaseValue = phase
                                                                    newEntry.gainValue = gain
                                                                    ' A later row with the same polarity, channel and
                                                                    ' index overwrites the earlier one.
                                                                    tempLut(hv)(ch)(index) = newEntry
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            Else
                                                Throw New Exception(String.Format("Incorrect number of columns. For FBS each row must contain exactly {0} columns.", COLUMN_COUNT))
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Loop Until nextLine Is Nothing
                sr.Close()
                End Using
                If numParsedLines <> ROW_COUNT Then
                    Throw New Exception(String.Format("Incorrect number of rows. For FBS each file must contain excatly {0} rows.", ROW_COUNT))
                End If
                _lutFileName = value

                ' With 8192 unique, well-formed rows this is 8192 / (2 × 4) = 1024.
                lutSize = tempLut(0)(0).Count
                lut = tempLut
            Catch ex As Exception
                ' The box is shown and closed inside the Using, after which the exception is
                ' rethrown.
                Using New CenteredMessageBox(parent)
                    MessageBox.Show(String.Format("Exception in loading fast beam steering lookup table on line number {0}." & vbNewLine & "{1}" & vbNewLine & "{2}", lineNum, value, ex.Message))
                End Using
                ' The caller learns of the failure, so it keeps the table it had.
                Throw
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The parent is assigned first so that a load error raised by the next line can center its box
    ''' on it.
    ''' </summary>
    Public Sub New(ByRef fileName As String, parentForm As Form)
        Me.parent = parentForm
        Me.lutFileName = fileName
    End Sub
    ''' <summary>
    ''' Leaves lutSize at 0, so every accessor throws until lutFileName is set.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Throws instead of returning a default when any of the three keys is missing.
    ''' </summary>
    Public Function GetLookupTableEntry(ByRef index As UInt16, ByRef hv As Byte, ByRef channel As Byte) As LutEntry
        If lutSize = 0 Then
            Throw New Exception("Invalid lookup table")
        End If

        If channel > lutSize Then
            Throw New Exception("Invalid lookup table index")
        End If

        Dim ret As LutEntry
        If lut.ContainsKey(hv) AndAlso lut(hv).ContainsKey(channel) AndAlso lut(hv)(channel).ContainsKey(index) Then
            ret = lut(hv)(channel)(index)
        Else
            Throw New Exception("Invalid lookup table index")
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Throws when no table is loaded or the index is at or past lutSize, and returns False only
    ''' for keys missing within that range.
    ''' </summary>
    Public Function Contains(ByRef index As Byte, ByRef hv As Byte, ByRef channel As Byte) As Boolean

        If lutSize = 0 Then
            Throw New Exception("Invalid lookup table")
        End If
        If index >= lutSize Then
            Throw New Exception("Invalid lookup table index")
        End If
        If lut.ContainsKey(hv) AndAlso lut(hv).ContainsKey(channel) AndAlso lut(hv)(channel).ContainsKey(index) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Only the index is range-checked; an unknown polarity or channel raises KeyNotFoundException,
    ''' and an in-range index not yet present is added without changing lutSize.
    ''' </summary>
    Public Sub Update(ByRef index As UInt16, ByRef hv As Byte, ByRef channel As Byte, ByRef newLutEntry As LutEntry)

        If lutSize = 0 Then
            Throw New Exception("Invalid lookup table")
        End If
        If index >= lutSize Then
            Throw New Exception("Invalid lookup table index")
        End If
        lut(hv)(channel)(index) = newLutEntry

    End Sub
End Class
