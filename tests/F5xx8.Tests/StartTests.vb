Imports System.Windows.Forms

''' <summary>
''' Checks that the started Form1, shared by every test in this class through the xUnit class
''' fixture, shows its block diagram and device text, keeps its named tab layouts, and has picked an
''' adapter serial number.
''' </summary>
Public Class StartTests
    Implements IClassFixture(Of MainWindow)

    Private ReadOnly window As MainWindow

    Public Sub New(window As MainWindow)
        Me.window = window
    End Sub

    <Fact>
    Public Sub MainWindowShowsTabsAndConnectsToTheAdapter()
        ' The checks run inside Run so that the controls are read and changed on the form's own
        ' thread.
        window.Run(Sub()
                       Assert.NotNull(window.Find(Of PictureBox)("pbBlockDiagram").Image)
                       Assert.Contains("F5268", window.Find(Of RichTextBox)("rtbDeviceInfo").Text)
                       ' Designer part 5: the SRAM and transmit tabs hold their controls by name.
                       Assert.Same(window.Find(Of Control)("tabPageSram"), window.Find(Of Control)("tlpChipCtrlSRAM").Parent)
                       Assert.Same(window.Find(Of Control)("TabPage3"), window.Find(Of Control)("tlpBasicGainPhase").Parent)
                       Assert.NotNull(window.Find(Of Button)("btnReadSramCRC"))
                       Assert.NotNull(window.Find(Of Control)("nudSaIndex").Parent)
                       ' Choosing a tab shows its page alone.
                       Dim tabs = window.Find(Of TabControl)("tabMainForm")
                       tabs.SelectedTab = window.Find(Of TabPage)("tabPageTransmit")
                       Assert.Equal({"tabPageTransmit"}, tabs.TabPages.Cast(Of TabPage).Where(Function(p) p.Visible).Select(Function(p) p.Name).ToArray())
                       ' Selecting index 0 puts the shared window back on its first tab, so later
                       ' tests in this class start from that page.
                       tabs.SelectedIndex = 0
                   End Sub)
        ' Run(Of T) reads the text on the window thread and returns it, so the assert itself runs
        ' on the test thread.
        Assert.NotEqual("None", window.Run(Function() window.Find(Of ComboBox)("cbAdapterSerialNumbers").Text))
    End Sub

End Class
