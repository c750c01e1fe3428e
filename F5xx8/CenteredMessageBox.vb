' Centers a message box over an owner form by queuing a window search on the owner's UI thread
' before the box is shown. The constructor posts findDialog with BeginInvoke, so it runs once
' MessageBox.Show is pumping messages on that same thread. findDialog enumerates the thread's
' windows, and checkWindow moves the first dialog-class window it meets to the middle of the
' owner. If no dialog is found yet, the search requeues itself, for at most ten passes. Wrap the
' Show call in a Using block: Dispose marks the search as cancelled, so a still-queued pass does
' nothing.
Imports System.Runtime.InteropServices
Imports System.Text

Public Class CenteredMessageBox
    Implements IDisposable

    ''' <summary>
    ''' Counts search passes that found no dialog; Dispose sets it to -1 to cancel any pass still
    ''' queued.
    ''' </summary>
    Private mTries As Integer = 0
    Private mOwner As Form

    Public Sub New(owner As Form)
        mOwner = owner
        ' Posting instead of calling directly defers the search until the caller has entered
        ' MessageBox.Show, whose modal loop then dispatches the queued call.
        owner.BeginInvoke(New MethodInvoker(AddressOf findDialog))
    End Sub

    Private Sub findDialog()
        ' Enumerate windows to find the message box
        If mTries < 0 Then Return
        ' The delegate only has to live for the synchronous EnumThreadWindows call below.
        Dim callback As New EnumThreadWndProc(AddressOf checkWindow)
        ' EnumThreadWindows returns False only when checkWindow stopped it, so AndAlso increments
        ' and requeues only while no dialog has been found; the tenth failed pass brings the count
        ' to 10 and ends the search.
        If EnumThreadWindows(GetCurrentThreadId(), callback, IntPtr.Zero) AndAlso Threading.Interlocked.Increment(mTries) < 10 Then
            mOwner.BeginInvoke(New MethodInvoker(AddressOf findDialog))
        End If
    End Sub

    Private Function checkWindow(hWnd As IntPtr, lp As IntPtr) As Boolean
        ' Checks if <hWnd> is a dialog
        Dim sb As New StringBuilder(260)
        GetClassName(hWnd, sb, sb.Capacity)
        ' "#32770" is the standard Windows dialog class used by message boxes; returning True
        ' continues the enumeration.
        If sb.ToString() <> "#32770" Then Return True
        ' Got it, center it on the owner
        Dim frmRect As New Rectangle(mOwner.Location, mOwner.Size)
        Dim dlgRect As RECT
        GetWindowRect(hWnd, dlgRect)
        ' Each axis offsets the owner by half the leftover space, with integer division: an owner
        ' at x=100, 800 wide, and a dialog 300 wide gives 100 + (800 - 300) \ 2 = 350, with the
        ' size unchanged.
        MoveWindow(hWnd,
                   frmRect.Left + (frmRect.Width - dlgRect.Right + dlgRect.Left) \ 2,
                   frmRect.Top + (frmRect.Height - dlgRect.Bottom + dlgRect.Top) \ 2,
                   dlgRect.Right - dlgRect.Left,
                   dlgRect.Bottom - dlgRect.Top, True)
        ' Returning False stops the enumeration, which makes EnumThreadWindows return False and
        ' ends the retries.
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A negative count makes any pass still queued return at once.
        mTries = -1
    End Sub

    ' P/Invoke declarations
    Private Delegate Function EnumThreadWndProc(hWnd As IntPtr, lp As IntPtr) As Boolean

    <DllImport("user32.dll", EntryPoint:="EnumThreadWindows")>
    Private Shared Function EnumThreadWindows(tid As Integer, callback As EnumThreadWndProc, lp As IntPtr) As Boolean
    End Function

    <DllImport("kernel32.dll", EntryPoint:="GetCurrentThreadId")>
    Private Shared Function GetCurrentThreadId() As Integer
    End Function

    <DllImport("user32.dll", EntryPoint:="GetClassName")>
    Private Shared Function GetClassName(hWnd As IntPtr, buffer As StringBuilder, buflen As Integer) As Integer
    End Function

    <DllImport("user32.dll", EntryPoint:="GetWindowRect")>
    Private Shared Function GetWindowRect(hWnd As IntPtr, ByRef rc As RECT) As Boolean
    End Function

    <DllImport("user32.dll", EntryPoint:="MoveWindow")>
    Private Shared Function MoveWindow(hWnd As IntPtr, x As Integer, y As Integer, w As Integer, h As Integer, repaint As Boolean) As Boolean
    End Function

    ''' <summary>
    ''' Field order matches the Win32 RECT (left, top, right, bottom), which GetWindowRect fills in
    ''' screen coordinates.
    ''' </summary>
    Private Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure
End Class
