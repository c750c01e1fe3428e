''' <summary>
''' Writes timestamped, column-aligned log lines into a RichTextBox owned by a form, and can save
''' that text to a .txt file the user picks. Each entry method first checks the enable checkbox,
''' then builds one line with String.Format and appends it to the box. The time stamp, the enum kind
''' name and hex-formatted values fill the columns. GetDateTimeStamp is the only code that moves the
''' current and last time fields. Two overloads use that time gap, together with the remembered
''' register, value and kind, to skip repeated entries. Clear, save and error prompts are each shown
''' inside a CenteredMessageBox scope on the main form.
''' </summary>
Public Class logWindow
    ''' <summary>
    ''' Holds the whole log: SaveLogFile writes its Text, and ClearLogDisplay and the constructor
    ''' empty it.
    ''' </summary>
    Private txtBoxObj As RichTextBox
    ''' <summary>
    ''' Read at the moment of each entry call; when unchecked, nothing is appended and the time
    ''' stamps do not move.
    ''' </summary>
    Private chkEnable As CheckBox
    Private mainForm As Form
    ''' <summary>
    ''' Starting folder for the save dialog, replaced by the folder of each file the user chooses.
    ''' </summary>
    Private savePath As String
    ''' <summary>
    ''' Previous and latest stamp instants, shifted by GetDateTimeStamp; their difference drives the
    ''' repeat test in the two filtering overloads.
    ''' </summary>
    Private lastDateTime As DateTime
    Private currentDateTime As DateTime
    ''' <summary>
    ''' Shared by both filtering overloads, so an entry from the Byte overload can cause a following
    ''' chip-addressed UInt16 entry to be skipped, and the reverse.
    ''' </summary>
    Private lastRegister As UInt16
    Private lastValue As UInt16
    ''' <summary>
    ''' Set only by the chip-addressed filtering overload; until then it holds READ, the enum's zero
    ''' value.
    ''' </summary>
    Private lastReadWrite As readWriteEnum
    Public MAX_LINES As Integer = 500

    ''' <summary>
    ''' The kind column prints these names via ToString, right-aligned in 5 characters; longer names
    ''' such as READ_ERROR widen that column instead of being cut.
    ''' </summary>
    Public Enum readWriteEnum
        READ = 0
        WRITE = 1
        READ_ERROR = 2
        WRITE_ERROR = 3
        RESET = 4
    End Enum

    ''' <summary>
    ''' Keeps references to the caller's form, text box and checkbox; the log writes directly into
    ''' that text box.
    ''' </summary>
    Sub New(ByRef mainFormObj As Form, ByRef textBoxObject As RichTextBox, ByVal checkBoxEnable As CheckBox)
        mainForm = mainFormObj
        chkEnable = checkBoxEnable
        txtBoxObj = textBoxObject
        'Clear the log every time the program is run
        txtBoxObj.Clear()
        savePath = FileIO.SpecialDirectories.MyDocuments 'by default save to the user "My Document" folder; this could be saved permanently for easy access
        ' Both start at the same instant, so the first stamped entry's gap is measured from
        ' construction.
        currentDateTime = DateTime.Now
        lastDateTime = currentDateTime
        ' Together with lastReadWrite starting as READ, a first READ of register 0 with value 0
        ' matches this start state and is appended only if the time test passes.
        lastRegister = 0 'initialize the last register
        lastValue = 0
    End Sub

    Public Sub AddLogEntry(ByRef logTxt As String)
        If chkEnable.Checked Then
            Dim logString As String
            ' The 18-character stamp is left-aligned and padded to 20, so the message always
            ' starts at the same column.
            logString = String.Format("{0, -20} {1} {2}", GetDateTimeStamp(), logTxt, vbCrLf)
            txtBoxObj.AppendText(logString)
        End If
    End Sub

    ''' <summary>
    ''' chipAddress prints as at least two hex digits and index as at least four, e.g. 10 and 5 give
    ''' 0x0A and 0x0005.
    ''' </summary>
    Public Sub SetFastBeamLocalLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef index As Byte)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp(), readWrite.ToString(), chipAddress, "LOCAL FAST BEAM", index, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    ''' <summary>
    ''' Same layout for a UInt32 index; values above 0xFFFF print more than four digits, e.g.
    ''' 0x12345.
    ''' </summary>
    Public Sub SetFastBeamLocalLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef index As UInt32)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp(), readWrite.ToString(), chipAddress, "LOCAL FAST BEAM", index, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub SetFastBeamGlobalLogEntry(ByRef readWrite As readWriteEnum, ByRef index As Byte)
        If chkEnable.Checked Then
            Dim logString As String
            ' N/A takes the place of the chip column so global lines stay aligned with local ones.
            logString = String.Format("{0, -20} {1,5}     N/A {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp(), readWrite.ToString(), "GLOBAL FAST BEAM", index, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub SetFastBeamGlobalLogEntry(ByRef readWrite As readWriteEnum, ByRef index As UInt32)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}     N/A {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp(), readWrite.ToString(), "GLOBAL FAST BEAM", index, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddFastBeamLocalLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef index As UInt32, ByRef channel As Byte)
        If chkEnable.Checked Then
            Dim logString As String
            ' The FBS label sits in a 5-wide column, and channel is printed with four hex digits,
            ' e.g. 3 gives 0x0003.
            logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 5}     0x{4, 4:X4} 0x{5, 4:X4} {6}", GetDateTimeStamp(), readWrite.ToString(), chipAddress, "FBS", index, channel, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef regAddr As UInt16, ByRef logValue As UInt16)
        If chkEnable.Checked Then
            'Add a log entry
            Dim logString As String
            ' The stamp is taken before the gap is computed, so timeSinceLast spans from the
            ' previous stamped call of any overload to this one, not from the last appended entry.
            Dim dateTimeString = GetDateTimeStamp()
            Dim timeSinceLast = currentDateTime - lastDateTime
            ' An entry equal in kind, register and value to the last appended one is skipped unless
            ' the time test passes; Milliseconds is the 0 to 999 part of the TimeSpan, so a 2.005 s
            ' gap gives 5. A skipped entry still advances the timestamps.
            If regAddr <> lastRegister OrElse logValue <> lastValue OrElse readWrite <> lastReadWrite OrElse timeSinceLast.Milliseconds >= 10 Then
                ' The register uses a two-digit minimum, so 0x1A3 still prints in full, while the
                ' value is padded to four digits.
                logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2}                0x{3, 2:X2}     0x{4, 4:X4} {5}", dateTimeString, readWrite.ToString(), chipAddress, regAddr, logValue, vbCrLf)
                ' The remembered state changes only when a line is appended; skipped repeats leave
                ' it as it was.
                lastRegister = regAddr
                lastValue = logValue
                lastReadWrite = readWrite
                txtBoxObj.AppendText(logString)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the chip-addressed filter, this test ignores the kind and never updates
    ''' lastReadWrite, so a READ then a WRITE of register 0x05 with value 0x10 that fails the time
    ''' test is logged once.
    ''' </summary>
    Public Sub AddLogEntry(ByRef readWrite As readWriteEnum, ByRef regAddr As Byte, ByRef logValue As Byte)
        If chkEnable.Checked Then
            'Add a log entry
            Dim logString As String
            Dim dateTimeString = GetDateTimeStamp()
            Dim timeSinceLast = currentDateTime - lastDateTime
            ' Byte arguments widen to UInt16 for the comparison, so a register here equals the
            ' same number logged through the UInt16 overload.
            If regAddr <> lastRegister OrElse logValue <> lastValue OrElse timeSinceLast.Milliseconds >= 10 Then
                logString = String.Format("{0, -20} {1,5}                        0x{2, 2:X2}      0x{3, 2:X2} {4}", dateTimeString, readWrite.ToString(), regAddr, logValue, vbCrLf)
                lastRegister = regAddr
                lastValue = logValue
                txtBoxObj.AppendText(logString)
            End If
        End If
    End Sub

    Public Sub AddLogEntry(ByRef readWrite As readWriteEnum, ByRef logFieldName As String, ByRef logValue As Byte)
        If chkEnable.Checked Then
            Dim logString As String
            ' The field name is right-aligned in 20 characters; longer names push the value column
            ' to the right.
            logString = String.Format("{0, -20} {1,5}        {2, 20}         0x{3, 2:X2} {4}", GetDateTimeStamp(), readWrite.ToString(), logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddLogEntry(ByRef readWrite As readWriteEnum, ByRef logFieldName As String)
        If chkEnable.Checked Then
            Dim logString As String
            ' vbCrLf fills the {3} slot; a String ignores the X2 format, so the line ends with 0x
            ' directly followed by the line break.
            logString = String.Format("{0, -20} {1,5}        {2, 20}         0x{3, 2:X2}", GetDateTimeStamp(), readWrite.ToString(), logFieldName, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    ''' <summary>
    ''' Prints the same columns as the four-argument FBS overload above: chip, index and channel.
    ''' </summary>
    Public Sub AddFastBeamLocalLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef index As UInt32, ByRef hv As Byte, ByRef channel As Byte)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 5}     0x{4, 4:X4} 0x{5, 4:X4} {6}", GetDateTimeStamp(), readWrite.ToString(), chipAddress, "FBS", index, channel, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef regAddr As UInt16, ByRef logValue As UInt16)
        If chkEnable.Checked Then
            Dim logString As String
            ' Spaces take the place of the chip and name columns; the register uses two hex digits
            ' and the value four.
            logString = String.Format("{0, -20} {1,5}                         0x{2, 2:X2}     0x{3, 4:X4} {4}", GetDateTimeStamp(), readWrite.ToString(), regAddr, logValue, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef logFieldName As String, ByRef logValue As UInt16)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp(), readWrite.ToString(), logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    ''' <summary>
    ''' Negative Int32 values print as eight two's-complement hex digits, e.g. -1 gives 0xFFFFFFFF.
    ''' </summary>
    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef logFieldName As String, ByRef logValue As Int32)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp(), readWrite.ToString(), logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    ''' <summary>
    ''' UInt32 values up to 0xFFFF keep the four-digit column; larger values widen it.
    ''' </summary>
    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef logFieldName As String, ByRef logValue As UInt32)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp(), readWrite.ToString(), logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As UInt16)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp(), readWrite.ToString(), chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    ''' <summary>
    ''' The same negative-value hex rule as the Int32 named overload applies here.
    ''' </summary>
    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As Int32)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp(), readWrite.ToString(), chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As UInt32)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp(), readWrite.ToString(), chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    ''' <summary>
    ''' Has no value column; the line ends right after the field name.
    ''' </summary>
    Public Sub AddAddressedLogEntry(ByRef readWrite As readWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String)
        If chkEnable.Checked Then
            Dim logString As String
            logString = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20} {4}", GetDateTimeStamp(), readWrite.ToString(), chipAddress, logFieldName, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddAddressedLogEntry(ByRef chipAddress As Integer, ByRef logMessageName As String)
        If chkEnable.Checked Then
            Dim logString As String
            ' The message text is not padded; it follows the chip column directly.
            logString = String.Format("{0, -20}          0x{1, 2:X2} {2} {3}",
                                      GetDateTimeStamp(), chipAddress, logMessageName, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    Public Sub AddAddressedLogEntry(ByRef logMessageName As String)
        If chkEnable.Checked Then
            Dim logString As String
            ' The spaces take the place of the kind and chip columns, so the message starts near
            ' where those columns would end.
            logString = String.Format("{0, -20}              {1} {2}",
                                      GetDateTimeStamp(), logMessageName, vbCrLf)
            txtBoxObj.AppendText(logString)
            Dim lineCount As Integer = txtBoxObj.Lines.Length
        End If
    End Sub

    ''' <summary>
    ''' Only a Yes answer clears the box; the remembered register, value, kind and stamps are kept,
    ''' so a repeat right after clearing can still be skipped.
    ''' </summary>
    Public Sub ClearLogDisplay()
        Using New CenteredMessageBox(mainForm)
            Dim choice As DialogResult = MessageBox.Show("Are you sure you want to clear the log display?", "Confirm Clear of Log", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If choice = DialogResult.Yes Then
                txtBoxObj.Clear()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' "__" marks an argument as not given; returns the chosen folder on success and Nothing on an
    ''' empty log, a cancelled dialog or a failed write.
    ''' </summary>
    Public Function SaveLogFile(Optional ByRef InitialFileName As String = "__", Optional ByRef InitialPath As String = "__") As String
        ' An empty log is reported before any dialog opens, so no file is created.
        If (txtBoxObj.Text = "") Then
            Using New CenteredMessageBox(mainForm)
                Dim choice As DialogResult = MessageBox.Show("There is nothing to save!", "Blank log window", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return Nothing
            End Using
        End If

        Dim myDialog As New SaveFileDialog 'configure the SaveFileDialog

        'set the dialog initial directory
        If InitialPath = "__" Then
            myDialog.InitialDirectory = savePath
        Else
            myDialog.InitialDirectory = InitialPath
        End If

        'set the filename and extension
        If InitialFileName = "__" Then
            ' Names are built from the base, an underscore and MMddyy_HHmmss; passing "run" gives
            ' run_ followed by that stamp and .txt.
            myDialog.FileName = "LogFile_" & DateTime.Now.ToString("MMddyy_HHmmss") & ".txt"
        Else
            myDialog.FileName = InitialFileName & "_" & DateTime.Now.ToString("MMddyy_HHmmss") & ".txt"
        End If

        ' A new file name may be typed; OverwritePrompt asks before an existing file is replaced.
        myDialog.CheckFileExists = False
        myDialog.AddExtension = True
        myDialog.CheckPathExists = True
        myDialog.Filter = "TXT Files (*.txt)|*.txt"
        myDialog.DefaultExt = ".txt"
        myDialog.OverwritePrompt = True
        myDialog.SupportMultiDottedExtensions = True
        myDialog.ValidateNames = True
        myDialog.Title = "Select the path and enter the filename for the log file contents"

        'Display the dialog to allow the user to select the path and filename
        If myDialog.ShowDialog() = DialogResult.Cancel Then
            Return Nothing
        End If
        Dim FilePath As String = myDialog.FileName 'retrieve the filename selected by the user
        ' Stored before the write is attempted, so the next dialog opens in this folder even if
        ' writing fails.
        savePath = System.IO.Path.GetDirectoryName(FilePath) 'save this path for the next time
        Try
            ' False means an existing file's contents are replaced rather than appended to.
            My.Computer.FileSystem.WriteAllText(FilePath, txtBoxObj.Text, False) 'save the text contents
        Catch ex As Exception
            Using New CenteredMessageBox(mainForm)
                Dim choice As DialogResult = MessageBox.Show("There was a problem saving the log data to the file you selected." & vbCrLf & ex.Message & vbCrLf & "Please try saving the log data again.", "File Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End Using
        End Try
        Using New CenteredMessageBox(mainForm)
            Dim choice As DialogResult = MessageBox.Show("Data saved successfully.", "File Save Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns the folder only, not the full file path.
            Return savePath
        End Using
    End Function

    ''' <summary>
    ''' Every stamped entry call shifts current into last before reading the clock; ff gives
    ''' hundredths of a second after a colon.
    ''' </summary>
    Private Function GetDateTimeStamp() As String
        lastDateTime = currentDateTime
        currentDateTime = DateTime.Now
        Return currentDateTime.ToString("MMddyy HH:mm:ss:ff")
    End Function

    ''' <summary>
    ''' Reads the clock directly and does not move the stamp fields, so it has no effect on the
    ''' repeat test.
    ''' </summary>
    Private Function GetDateStamp() As String
        Return DateTime.Now.ToString("MMddyy")
    End Function

    Private Function GetTimeStamp() As String
        Return DateTime.Now.ToString("HH:mm:ss:ff")
    End Function

    ''' <summary>
    ''' Returns only the text between the first and second colon, keeping spaces: "Timeout: port: 3"
    ''' gives " port", "x:" gives an empty string, and text without a colon is returned unchanged.
    ''' </summary>
    Public Function RemoveTextUpToColon(ByRef errorString As String) As String

        If errorString.Contains(":") Then
            Dim words() As String = errorString.Split(":"c)
            Return words(1)
        Else
            Return errorString
        End If

    End Function

End Class
