' Main ribbon window of the application: it logs a user in, reopens the MDI forms that were open
' last time and intercepts keyboard input for a barcode scanner. Startup runs mainForm_Load, which
' calls preInit (plugins, login through LoadUser, bars, background task, saved tabs, MDI layout)
' and only then installs a global low-level keyboard hook. The hook procedure and ProcessCmdKey
' share the scannerActive flag and the buffer s. While scanning, keystrokes collect in s, and
' Enter hands the text either to a PDF417 form or to the scan-code form. Tab open and tab removal
' events keep per-form My.Settings flags in step, and loadWindowStates reads them on the next
' start. Closing removes the hook before layouts and settings are saved.
Imports DevComponents.DotNetBar
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Text.RegularExpressions


Partial Public Class mainForm
    Inherits Office2007RibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Started by preInit after a successful login; it is not touched anywhere else in this class.
    ''' </summary>
    Private backgroundTask As New tasking()

    ''' <summary>
    ''' Runs once the main form has closed. If an update was flagged, the update location is
    ''' launched as a separate process, which keeps running after this window is gone.
    ''' </summary>
    Private Sub OnApplicationExit(sender As Object, e As System.EventArgs) Handles Me.FormClosed
        If Jalnevan.UpdateRequired Then
            Diagnostics.Process.Start(Jalnevan.UpdatreLocation)
        End If
    End Sub

    '##########################################################################################################
    '# Used for the barcodescan
    '##########################################################################################################

    Public mainProperties As JalnevanProperties = Nothing
    ''' <summary>
    ''' Returns the handle of the window that has the focus anywhere on the desktop, not only in
    ''' this application.
    ''' </summary>
    <DllImport("user32.dll")> Private Shared Function GetForegroundWindow() As IntPtr
    End Function

    <DllImport("user32.dll")> Private Shared Function GetWindowText(ByVal hWnd As IntPtr, ByVal text As StringBuilder, ByVal count As Integer) As Integer
    End Function

    ''' <summary>
    ''' Mirrors the native low-level keyboard record field by field in sequential order, so the hook
    ''' can receive it by reference. Only vkCode is read in this class.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> Public Structure KBDLLHOOKSTRUCT
        Public vkCode As UInt32
        Public scanCode As UInt32
        Public flags As UInt32
        Public time As UInt32
        Public dwExtraInfo As IntPtr
    End Structure
    ''' <summary>
    ''' When called with a null name, it returns the handle of the module that started the process;
    ''' hook installation passes this value as hmod.
    ''' </summary>
    Private Declare Auto Function GetModuleHandleW Lib "kernel32.dll" (ByVal Name As IntPtr) As IntPtr

    ''' <summary>
    ''' Reads the foreground window's title into a 256-character buffer. Longer titles come back
    ''' truncated, and a window without a title or a failed call yields an empty string.
    ''' </summary>
    Private Function GetActiveWindowTitle() As String
        Const nChars As Integer = 256
        Dim Buff As New StringBuilder(nChars)
        Dim foregroundHandle As IntPtr = GetForegroundWindow()

        If GetWindowText(foregroundHandle, Buff, nChars) > 0 Then
            Return Buff.ToString()
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Message codes the hook receives in wParam. Only WM_KEYDOWN and WM_KEYUP are compared in this
    ''' class.
    ''' </summary>
    Public Const WM_KEYDOWN As Integer = &H100
    Public Const WM_KEYUP As Integer = &H101
    Public Const WM_SYSKEYDOWN As Integer = &H104
    Public Const WM_SYSKEYUP As Integer = &H105
    ''' <summary>
    ''' Hook type passed to SetWindowsHookExW to install a global low-level keyboard hook.
    ''' </summary>
    Public Const WH_KEYBOARD_LL = 13
    ''' <summary>
    ''' The delegate is kept in a field for the whole life of the form. This stops the garbage
    ''' collector from collecting it while native code still holds the function pointer handed to
    ''' SetWindowsHookExW.
    ''' </summary>
    Private HookProc As HOOKPROCDelegate = New HOOKPROCDelegate(AddressOf KeyboardHookProc)

    Public Declare Function SetWindowsHookExW Lib "user32" Alias "SetWindowsHookExW" (ByVal idHook As Integer, ByVal lpfn As HOOKPROCDelegate, ByVal hmod As IntPtr, ByVal dwThreadId As UInt32) As IntPtr
    Public Declare Function CallNextHookEx Lib "user32" (ByVal hHook As IntPtr, ByVal nCode As Int32, ByVal wParam As IntPtr, ByRef lParam As KBDLLHOOKSTRUCT) As IntPtr
    Public Declare Function UnhookWindowsHookEx Lib "user32" (ByVal hHook As IntPtr) As Boolean

    ''' <summary>
    ''' Signature the native hook calls back with. lParam arrives by reference, so the record is
    ''' read in place.
    ''' </summary>
    Public Delegate Function HOOKPROCDelegate(ByVal nCode As Int32, ByVal wParam As IntPtr, ByRef lParam As KBDLLHOOKSTRUCT) As IntPtr

    ''' <summary>
    ''' Handle of the installed hook. IntPtr.Zero means that no hook is installed, and KeyHookEnable
    ''' reports exactly that.
    ''' </summary>
    Private mHandle As IntPtr

    Private scannerBallonNotification As balloonScannervb = Nothing

    ''' <summary>
    ''' Flag read by both KeyboardHookProc and ProcessCmdKey. While it is True, Enter, Backspace and
    ''' every key other than F1 and F2 are swallowed and fed into the scan buffer.
    ''' </summary>
    Private scannerActive As Boolean = False


    ''' <summary>
    ''' Reading reports whether a hook handle is held. Writing the current value again does nothing,
    ''' so repeated enabling never installs a second hook.
    ''' </summary>
    Public Property KeyHookEnable() As Boolean
        Get
            Return (mHandle <> IntPtr.Zero)
        End Get
        Set(ByVal value As Boolean)
            If KeyHookEnable = value Then Return
            If value Then
                Try
                    ' Thread id 0 installs the hook for all threads on the desktop, so keystrokes
                    ' meant for other applications also pass through KeyboardHookProc. If the call
                    ' returns a zero handle without throwing, KeyHookEnable simply stays False.
                    mHandle = SetWindowsHookExW(WH_KEYBOARD_LL, HookProc, GetModuleHandleW(IntPtr.Zero), 0)
                Catch ex As Exception
                    ' No user32/kernel32 (Mono outside Windows): no global hook; the form's own keys: KeyDown (F1), ProcessCmdKey (scanner).
                    KeyPreview = True
                End Try
            Else
                ' The handle is cleared after unhooking, so KeyHookEnable reads False and a later
                ' enable installs a fresh hook.
                UnhookWindowsHookEx(mHandle)
                mHandle = IntPtr.Zero
            End If
        End Set
    End Property


    ''' <summary>
    ''' Schaltet die Verarbeitung des Scanners auf unterstützend oder nicht
    ''' Notwent für jede Datenbankaktion ein!
    ''' </summary>
    ''' <param name="a">true/false</param>
    ''' <remarks></remarks>
    Public Sub supressScannerInput(ByVal a As Boolean)
        ' Sets the same flag the hook reads, but unlike setScannerActive it leaves the status
        ' strip, the labels and the balloon untouched. True makes the hook capture keys; False
        ' lets them pass.
        scannerActive = a
    End Sub

    ''' <summary>
    ''' Schaltet den Scanner ein/aus
    ''' </summary>
    ''' <param name="a">true/false</param>
    ''' <remarks></remarks>
    Public Sub setScannerActive(ByVal a As Boolean)
        ' Switching on shows the scanner label, opens the balloon, colours the status strip gold
        ' and moves focus to TextBoxDummy. Switching off hides both scanner labels, restores the
        ' blue strip and closes the balloon if one exists. The buffer s is not cleared here, so
        ' text typed before switching off stays at the front of the next scan.
        If a = True Then
            scannerActive = True
            ToolStripStatusLabelBarcodeScanner.Visible = True
            scannerBallonNotification = startBallonScanner(Me)
            StatusStrip1.BackColor = Color.Gold
            TextBoxDummy.Focus()
        Else
            scannerActive = False
            ToolStripStatusLabelBarcodeScanner.Visible = False
            ToolStripStatusLabelScann.Visible = False
            StatusStrip1.BackColor = Color.DodgerBlue
            If Not scannerBallonNotification Is Nothing Then
                scannerBallonNotification.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scan buffer kept across hook calls. It grows by one character for each captured key-down and
    ''' is emptied after every Enter.
    ''' </summary>
    Dim s As String = ""

    ''' <summary>
    ''' Called for every keyboard event. Only nCode 0 is handled; any other value is passed on
    ''' unchanged through CallNextHookEx, as the hook chain requires.
    ''' </summary>
    Private Function KeyboardHookProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByRef lParam As KBDLLHOOKSTRUCT) As IntPtr
        ' enableReturn records that Enter went down during a scan, and CaptureKey decides whether
        ' the event is swallowed. Both start False on every call.
        Dim enableReturn As Boolean = False

        Dim CaptureKey As Boolean = False
        If (nCode = 0) Then
            Select Case lParam.vkCode
                ' F1 is captured on both key-down and key-up, whatever application is in front.
                ' The help form opens on key-down, given the title of the window that was in front
                ' at that moment.
                Case Keys.F1
                    If (wParam = WM_KEYDOWN) Then

                        Dim openWindow As Form = Me.ActiveMdiChild

                        Dim winTitle As String = GetActiveWindowTitle()

                        FormHilfe.setDocName(winTitle)
                        FormHilfe.Show()
                    End If
                    CaptureKey = True ' we want to capture the key ourself
                Case Keys.F2 'toggle the scanner
                    ' Each F2 key-down calls setScannerActive with the opposite of the current
                    ' flag, so every press flips the mode and its status-bar display.
                    If (wParam = WM_KEYDOWN) Then
                        'Capture the keydown event
                        If scannerActive = False Then
                            setScannerActive(True)
                        Else
                            setScannerActive(False)
                        End If
                    ElseIf (wParam = WM_KEYUP) Then
                        'Capture the keyup event
                    End If
                    CaptureKey = True ' we want to capture the key ourself
                    '(*) Important: CaptureKey is intentionally set to True for both key events.
                    'We want to capture both the down and up events
                Case Keys.Enter
                    ' Enter is captured only during a scan. Its key-down triggers the dispatch
                    ' below; its key-up is swallowed with no other effect.
                    If scannerActive Then
                        If (wParam = WM_KEYDOWN) Then
                            enableReturn = True
                        End If
                        CaptureKey = True
                    End If
                ' Backspace removes the last buffered character on key-down. With an empty buffer
                ' it changes nothing but is still swallowed while scanning.
                Case Keys.Back
                    If scannerActive Then
                        If (wParam = WM_KEYDOWN) Then
                            If s.Length > 0 Then
                                s = s.Substring(0, s.Length - 1)
                                ToolStripStatusLabelScann.Text = s
                            End If

                        End If
                        CaptureKey = True
                    End If
                Case Else
                    ' Any other key while scanning: on key-down the scan label is shown, the key's
                    ' character is appended and the label refreshed. Key-up events are captured
                    ' and dropped.
                    If scannerActive Then
                        If (wParam = WM_KEYDOWN) Then

                            ToolStripStatusLabelScann.Visible = True

                            ' This uses the virtual-key code directly as a character. It matches
                            ' for digits and capital letters, because VK 0x30-0x39 and 0x41-0x5A
                            ' equal their ASCII codes: VK 0x41 gives "A". Other keys give other
                            ' characters. Tab (VK 9) becomes Chr(9). Keypad digits are mapped to
                            ' the digit codes, and Shift, Ctrl and Alt add nothing.
                            Dim code As Integer = CInt(lParam.vkCode)
                            ' Keypad digits are moved onto the top-row digit codes. For example,
                            ' NumPad7 (0x67) gives 0x67 - 0x60 + 0x30 = 0x37, which Convert.ToChar
                            ' turns into "7".
                            If code >= Keys.NumPad0 AndAlso code <= Keys.NumPad9 Then code = code - Keys.NumPad0 + Keys.D0
                            ' Modifier keys add nothing to the buffer but are still swallowed
                            ' while scanning. A scanner that presses Shift before a capital
                            ' therefore contributes only the letter.
                            Dim isModifier As Boolean = (code = Keys.ShiftKey OrElse code = Keys.LShiftKey OrElse code = Keys.RShiftKey OrElse code = Keys.ControlKey OrElse code = Keys.LControlKey OrElse code = Keys.RControlKey OrElse code = Keys.Menu OrElse code = Keys.LMenu OrElse code = Keys.RMenu)
                            If Not isModifier Then
                                Dim newChar As Char = Convert.ToChar(code)
                                s = s + newChar
                            End If
                            ToolStripStatusLabelScann.Text = s
                        End If
                        CaptureKey = True
                    End If
            End Select
            ' Dispatch after Enter. A buffer containing a Tab goes as text to FormScannCodePDF417;
            ' otherwise it is converted to an integer for FormScannCode. For example, keys 4, 2,
            ' Enter give s = "42", which reaches ProccessPreSelection as 42.
            If enableReturn = True Then
                enableReturn = False

                If s.Contains(Chr(9)) Then
                    FormScannCodePDF417.setText(s)
                    FormScannCodePDF417.Show()
                    ' TopMost keeps this form above other windows, including those of other
                    ' applications.
                    FormScannCodePDF417.TopMost = True

                Else

                    Dim temp As Integer = tools.tools.saveCastToInteger(s)

                    FormScannCode.ProccessPreSelection(temp)
                End If
                ' Buffer and label are cleared after either path, so the next scan starts empty.
                s = ""
                ToolStripStatusLabelScann.Text = ""

            End If

            ' Returning a non-zero value stops the key from reaching other hooks and windows.
            ' Otherwise the event continues down the chain.
            If CaptureKey Then
                Return New System.IntPtr(1)
            Else
                Return CallNextHookEx(mHandle, nCode, wParam, lParam)
            End If


        End If
        Return CallNextHookEx(mHandle, nCode, wParam, lParam)

    End Function

    '###########################################################################################################################

    Private Sub resizeDockPanel()
        ' Sets the width one larger and then back again, so the net size is unchanged while two
        ' width changes pass through the dock item.
        Dim old As Integer = DockContainerItem6.Width
        DockContainerItem6.Width = old + 1
        DockContainerItem6.Width = old
    End Sub

    ''' <summary>
    ''' Brings a form up as an MDI child. If it is already visible, the tab whose attached control
    ''' carries the form's name is selected. Otherwise the tab layout is set, the form is parented
    ''' to this window and shown. The wait cursor covers both paths.
    ''' </summary>
    Public Sub openMdiChildForm(ByVal form As Form)
        Cursor.Current = Cursors.WaitCursor

        Dim originalName As String = form.Name
        'If the form has been opened and the page is currently visible all we 
        ' are going to do is switch to that form.
        If form.Visible = True Then
            ' Every tab is checked instead of stopping at the first match, so if two tabs carried
            ' the same control name, the last one would end up selected.
            For i As Integer = 0 To TabStrip1.Tabs.Count - 1
                Dim t As DevComponents.DotNetBar.TabItem = TabStrip1.Tabs(i)
                If Not originalName Is Nothing And t.AttachedControl.Name = originalName Then
                    TabStrip1.SelectedTab = t
                End If
            Next
        Else 'If the page hasn't been opened yet, open it and switch to it.
            TabStrip1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
            form.MdiParent = Me
            form.Show()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Gib den index innerhalb der Userliste zurück (aus der Datenbank) welchen der letzte angemeldete User besitzt
    ''' </summary>
    ''' <param name="user"></param>
    ''' <param name="userList"></param>
    ''' <returns>int index</returns>
    ''' <remarks></remarks>
    Private Function GetItemIdxOfLastUser(ByVal user As String, ByVal userList As String()) As Object
        ' Returns the index of the first entry equal to user, or 0 when none matches. For example,
        ' the list {"X", "Y"} with user "Y" gives 1, and with "Z" gives 0, so the first entry is
        ' preselected.
        Dim tmpidx As Integer = 0
        For i As Integer = 0 To userList.Length - 1
            If userList(i) = user Then
                tmpidx = i

                Return i
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Behandlung von Usermenü auswahl klick
    ''' </summary>
    ''' <param name="sender">Text des Users, als Parameter Sender</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonUser_Click(sender As Object, e As EventArgs)
        ' A click on a user's ribbon button shows the login dialog locked to that user. The combo
        ' box holds only the clicked name and is disabled, and the name is stored as LastUser
        ' before the dialog opens.
        FormLogin.ComboBox1.Items.Clear()

        FormLogin.ComboBox1.Items.Add(sender.Text)
        FormLogin.ComboBox1.SelectedIndex = 0
        FormLogin.ComboBox1.Enabled = False
        My.Settings.LastUser = sender.Text
        FormLogin.ShowDialog()

        ' The status label and the explorer content are refreshed only when the login was not
        ' cancelled; after a cancel they stay as they were.
        If FormLogin.cancelButtonPressed = False Then
            StatusLabelUserValue.Text = Jalnevan.currentUser.UserName
            FormExplorer.InitExplorerContent()
            FormExplorer.InitKalenderUebersicht()

        End If
    End Sub

    Private Sub LogOff()

        ' Re-reads the displayed users from the Benutzer table, preselects the stored last user
        ' and shows the login dialog with the list enabled. Cancelling calls Application.Exit.
        ' When the query returns Nothing, no dialog is shown at all.
        Dim user() As String = sql.SQL.runSelectSql("Minezo", "SELECT Vorname FROM Benutzer where Anzeige = 1")
        FormLogin.ComboBox1.Items.Clear()
        If Not user Is Nothing Then
            FormLogin.ComboBox1.Items.AddRange(user)
            Dim LastUserUnitTitle As String = My.Settings.LastUser 'mehrere benutzter sind schlecht
            FormLogin.ComboBox1.SelectedIndex = GetItemIdxOfLastUser(LastUserUnitTitle, user)
            FormLogin.ComboBox1.Enabled = True
            FormLogin.ShowDialog()
            If FormLogin.cancelButtonPressed Then
                Application.Exit()
            End If
            StatusLabelUserValue.Text = Jalnevan.currentUser.UserName
            FormExplorer.InitExplorerContent()
            FormExplorer.InitKalenderUebersicht()
        End If

    End Sub

    ''' <summary>
    ''' Lädt die Userdaten
    ''' </summary>
    ''' <remarks> 1 => pass, 0 => Fail </remarks>
    Private Function LoadUser() As Boolean

        Dim s() As String
        Dim tmp As Object
        ' Builds one ribbon button per user with Anzeige = 1, each wired to ButtonUser_Click, then
        ' fills the login combo box and preselects the last user. The login dialog is shown even
        ' when the query returns Nothing.
        s = sql.SQL.runSelectSql("Minezo", "SELECT Vorname FROM Benutzer Where Anzeige = 1")

        If Not s Is Nothing Then

            For i As Integer = 0 To s.GetLength(0) - 1

                Dim u As ButtonItem = New ButtonItem()
                u.Text = s(i)
                u.ImagePosition = Me.Top
                u.Image = My.Resources.user_gray
                u.ButtonStyle = eButtonStyle.ImageAndText
                u.ImagePosition = eImagePosition.Top
                u.RibbonWordWrap = False
                RibbonBar4.Items.Add(u)
                AddHandler u.Click, AddressOf ButtonUser_Click
            Next
            FormLogin.ComboBox1.Items.AddRange(s)
            Dim LastUserUnitTitle As String = My.Settings.LastUser 'mehrere benutzter sind schlecht
            tmp = GetItemIdxOfLastUser(LastUserUnitTitle, s)
            FormLogin.ComboBox1.SelectedIndex = tmp
        End If
        ' The modal dialog blocks until the user logs in or cancels; currentUser is read only
        ' after it closes.
        FormLogin.ShowDialog()

        ' Both branches return True. On cancel, ending the program is left to Jalnevan.KillMe.
        If FormLogin.cancelButtonPressed = True Then
            Jalnevan.KillMe()
            Return True
        Else
            StatusLabelUserValue.Text = Jalnevan.currentUser.UserName
            Return True

        End If
    End Function

    Private Sub SaveTabState(ByVal sender As Object, ByVal e As EventArgs)


        ' Attached to TabItemOpen by loadWindowStates, with sender being the opened tab. The flag
        ' of whichever known form owns that tab is set True and all settings are saved at once, so
        ' the form reopens on the next start.
        Dim selectedTab As TabItem
        selectedTab = TryCast(sender, TabItem)
        If TryCast(sender, TabItem).AttachedControl.Name = FormPraxisdaten.Name Then
            My.Settings.V_Praxisdaten = True
        End If
        If selectedTab.AttachedControl.Name = FormUser.Name Then
            My.Settings.V_Benutzerverw = True
        End If
        If selectedTab.AttachedControl.Name = FormResourcen.Name Then
            My.Settings.V_Resorcen = True
        End If
        If selectedTab.AttachedControl.Name = FormAerzte.Name Then
            My.Settings.V_Aerzte = True
        End If
        If selectedTab.AttachedControl.Name = FormPatienten.Name Then
            My.Settings.V_Patienten = True
        End If
        If selectedTab.AttachedControl.Name = FormVerguetungssaetze.Name Then
            My.Settings.V_VergSaetze = True
        End If
        If selectedTab.AttachedControl.Name = FormDatenannahmestellen.Name Then
            My.Settings.V_Datenstellen = True
        End If
        If selectedTab.AttachedControl.Name = FormKrankenkassen.Name Then
            My.Settings.V_KKassen = True
        End If
        If selectedTab.AttachedControl.Name = FormHMV18.Name Then
            My.Settings.V_HMV18 = True
        End If
        If selectedTab.AttachedControl.Name = FormHMV13.Name Then
            My.Settings.V_HMV13 = True
        End If
        If selectedTab.AttachedControl.Name = FormHMV14.Name Then
            My.Settings.V_HMV14 = True
        End If
        If selectedTab.AttachedControl.Name = FormHMVPrivat.Name Then
            My.Settings.V_HMVPr = True
        End If
        If selectedTab.AttachedControl.Name = FormOffenePosten.Name Then
            My.Settings.V_OffenePosten = True
        End If
        My.Settings.Save()

    End Sub

    Private Sub TabStrip1_TabRemoved(ByVal sender As Object, ByVal e As EventArgs) Handles TabStrip1.TabRemoved

        ' Counterpart for removed tabs: the matching flag is set False but not saved here. It
        ' reaches disk through the Save in mainForm_FormClosed, or earlier when SaveTabState saves
        ' on a later tab open.
        Dim selectedTab As TabItem
        selectedTab = TryCast(sender, TabItem)

        If TryCast(sender, TabItem).AttachedControl.Name = FormPraxisdaten.Name Then
            My.Settings.V_Praxisdaten = False
        End If
        If selectedTab.AttachedControl.Name = FormUser.Name Then
            My.Settings.V_Benutzerverw = False
        End If
        If selectedTab.AttachedControl.Name = FormResourcen.Name Then
            My.Settings.V_Resorcen = False
        End If
        If selectedTab.AttachedControl.Name = FormAerzte.Name Then
            My.Settings.V_Aerzte = False
        End If
        If selectedTab.AttachedControl.Name = FormPatienten.Name Then
            My.Settings.V_Patienten = False
        End If
        If selectedTab.AttachedControl.Name = FormVerguetungssaetze.Name Then
            My.Settings.V_VergSaetze = False
        End If
        If selectedTab.AttachedControl.Name = FormDatenannahmestellen.Name Then
            My.Settings.V_Datenstellen = False
        End If
        If selectedTab.AttachedControl.Name = FormKrankenkassen.Name Then
            My.Settings.V_KKassen = False
        End If
        If selectedTab.AttachedControl.Name = FormHMV18.Name Then
            My.Settings.V_HMV18 = False
        End If
        If selectedTab.AttachedControl.Name = FormHMV13.Name Then
            My.Settings.V_HMV13 = False
        End If
        If selectedTab.AttachedControl.Name = FormHMV14.Name Then
            My.Settings.V_HMV14 = False
        End If
        If selectedTab.AttachedControl.Name = FormHMVPrivat.Name Then
            My.Settings.V_HMVPr = False
        End If
        If selectedTab.AttachedControl.Name = FormOffenePosten.Name Then
            My.Settings.V_OffenePosten = False
        End If
    End Sub

    Private Sub loadWindowStates()
        'Wenn die Einstellung es vorsieht alles zu ignorieren fällt das hier mesamt weg.
        If My.Settings.Ignore_Saved_Windowstate = False Then

            If My.Settings.V_Praxisdaten = True Then
                openMdiChildForm(FormPraxisdaten)
            End If

            If My.Settings.V_Benutzerverw = True Then
                openMdiChildForm(FormUser)
            End If
            If My.Settings.V_Resorcen = True Then
                openMdiChildForm(FormResourcen)
            End If
            If My.Settings.V_Aerzte = True Then
                openMdiChildForm(FormAerzte)
            End If


            If My.Settings.V_Patienten = True Then
                openMdiChildForm(FormPatienten)
            End If
            If My.Settings.V_VergSaetze = True Then
                openMdiChildForm(FormVerguetungssaetze)
            End If
            If My.Settings.V_Datenstellen = True Then
                openMdiChildForm(FormDatenannahmestellen)
            End If
            If My.Settings.V_KKassen = True Then
                openMdiChildForm(FormKrankenkassen)
            End If
            If My.Settings.V_HMV18 = True Then
                openMdiChildForm(FormHMV18)
            End If
            If My.Settings.V_HMV13 = True Then
                openMdiChildForm(FormHMV13)
            End If
            If My.Settings.V_HMV14 = True Then
                openMdiChildForm(FormHMV14)
            End If
            If My.Settings.V_HMVPr = True Then
                openMdiChildForm(FormHMVPrivat)
            End If
            If My.Settings.V_OffenePosten = True Then
                openMdiChildForm(FormOffenePosten)
            End If

        End If
        If My.Settings.V_Startseite = True Then
            openMdiChildForm(FormExplorer)
        End If
        ' The open handler is attached only after the saved forms are reopened, so restoring them
        ' does not pass through SaveTabState.
        AddHandler Me.TabStrip1.TabItemOpen, AddressOf SaveTabState


    End Sub

    ''' <summary>
    ''' Funktion wird aus dem start aufgerufen, also eigentlich ereigniss onShow()
    ''' </summary>
    ''' <remarks>Kann wenn nötig durch onShown ersetzt werden</remarks>
    Public Sub initMDIWindow()
        ' Maps the stored number to a layout: 0 maximizes the children present at that moment, 1
        ' cascades, and 2 and 3 tile. Any other value leaves the windows as they are. preInit
        ' calls this after loadWindowStates, so the reopened forms are included.
        Select Case My.Settings.MDIWindowState

            Case 0 'Maximiert
                For Each f As Form In Me.MdiChildren
                    f.WindowState = FormWindowState.Maximized
                Next
            Case 1 'Überlappt
                Me.LayoutMdi(MdiLayout.Cascade)
            Case 2 'Horizontal
                Me.LayoutMdi(MdiLayout.TileHorizontal)
            Case 3 'Vertikal
                Me.LayoutMdi(MdiLayout.TileVertical)
        End Select
    End Sub


    ''' <summary>
    ''' Gegenstück zum MainInit, Wird von Start als erste aufgerufen aus dem Debugger und  von doStartUp vom Splashcreen je Produktiv
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub preInit()

        ' Startup sequence called from mainForm_Load: version label, plugins, then the login in
        ' LoadUser. Everything after it runs only when LoadUser returns True; otherwise KillMe is
        ' called.
        ToolStripStatusLabelVersion.Text = "Version: " & Jalnevan.VERSION_MAJOR.ToString & "." & Jalnevan.VERSION_MINOR.ToString
        loadPlugins()
        If LoadUser() Then

            ToastNotification.DefaultToastPosition = eToastPosition.MiddleCenter
            ToastNotification.DefaultTimeoutInterval = 1000
            ToastNotification.DefaultToastGlowColor = eToastGlowColor.Red
            ToastNotification.ToastForeColor = Color.AntiqueWhite
            ' Calling DoEvents before and after showing the toast lets the window paint it before
            ' the long initialisation below occupies the UI thread.
            Application.DoEvents()
            ToastNotification.Show(Me, "Anwendungseinstellungen werden geladen...")
            Application.DoEvents()
            initBiliothekBar()
            InitDocPanels()
            backgroundTask.startBackground()

            ' Maximizing happens before the saved MDI children are reopened and arranged.
            Me.WindowState = FormWindowState.Maximized 'wegen dem pproblem mit dem maximalisieren

            loadWindowStates()
            initMDIWindow()

            ' Restores the quick access toolbar layout stored by saveLayout. A failure is reported
            ' as a fatal message, and startup then continues.
            Try
                If My.Settings.QATLayout IsNot Nothing And My.Settings.QATLayout <> "" Then
                    RibbonControl1.QatLayout = (My.Settings.QATLayout)
                End If
            Catch ex As Exception
                Jalnevan.UserMessageFatal(ex.ToString, "Fataler Fehler", 7)
            End Try
            HMVStatus.genUeberichtHMVFehlerhaft()
            HMVStatus.genUeberichtHMVGenehmigungspflichtig()
            ' The toast opened above is closed only after both HMV overviews have been generated.
            ToastNotification.Close(Me)
        Else 'then close
            Jalnevan.KillMe()
        End If
    End Sub

    Private Sub mainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows the database server, closes the splash screen, adds the Datenprüfung button, runs
        ' preInit and installs the keyboard hook last, so keys typed in the login dialog are not
        ' intercepted by it.
        Me.Icon = My.Resources.logo
        Dim Temp() As String
        ' Shows the text between the first and second '='; for example, an entry "key=value" gives
        ' "value".
        Temp = Jalnevan.DatabaseInfo(1).Split("=")
        ToolStripStatusLabelDBConnection.Text = "Datenbankserver:  " + Temp(1)
        SplashScreen.Close()
        ' Checks the private invoices not yet generated, beside the private billing button.
        Dim biDatenpruefung As New DevComponents.DotNetBar.ButtonItem("ButtonItemRechngDatenpruefung", "Datenprüfung")
        ' Each click goes through openMdiChildForm, so a second click only switches to the tab
        ' that is already open.
        AddHandler biDatenpruefung.Click, Sub() openMdiChildForm(FormRechngDatenpruefung)
        RibbonBar7.Items.Add(biDatenpruefung)
        preInit()
        KeyHookEnable = True
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Without the hook (Mono) this window's keys take the hook's scanner path before any control sees them (Tab too,
        ' which never reaches KeyDown); the hook captures F2 and every key but F1 while scanning, so it calls no user32 here.
        Dim key As Keys = keyData And Keys.KeyCode
        ' With the hook installed, every key goes to the base class, and F1 always does so it can
        ' reach mainForm_KeyDown. Otherwise F2 is always diverted, and other keys are diverted
        ' only while scanning. For example, with scanner off, "A" goes to the base class; with
        ' scanner on, it becomes a synthetic key-down for KeyboardHookProc and True marks it
        ' handled. Masking with KeyCode strips modifiers, so Shift+A arrives as A.
        If KeyHookEnable OrElse key = Keys.F1 OrElse Not (key = Keys.F2 OrElse scannerActive) Then Return MyBase.ProcessCmdKey(msg, keyData)
        KeyboardHookProc(0, New IntPtr(WM_KEYDOWN), New KBDLLHOOKSTRUCT With {.vkCode = key})
        Return True
    End Function

    Private Sub mainForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Opens the patient form and calls ReadEGK on F1. This is reached only when F1 gets
        ' through to the form, which does not happen while the hook is installed, because the hook
        ' swallows F1.
        If e.KeyCode = Keys.F1 Then
            openMdiChildForm(FormPatienten)
            FormPatienten.ReadEGK()
        End If
    End Sub


    Private Sub mainForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The hook is removed as soon as closing starts, so no keystrokes reach KeyboardHookProc
        ' while the forms shut down.
        KeyHookEnable = False

        If FormKalender.Visible Then
            FormKalender.Close()
        End If
    End Sub

    Private Sub saveLayout()

        ' Writes the bar layout to layout.dbm under APPDATA_PATH and copies the quick access
        ' toolbar layout into settings. Any exception is ignored so closing continues. The
        ' settings reach disk only through the Save in mainForm_FormClosed.
        Try
            DotNetBarManager1.SaveLayout((Jalnevan.APPDATA_PATH + "\layout.dbm"))
            Dim Temp As String
            Temp = RibbonControl1.QatLayout
            My.Settings.QATLayout = Temp
        Catch ex As Exception

        End Try
    End Sub

    Private Sub mainForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' saveLayout runs before Save, so the QATLayout it stores is persisted together with the
        ' other settings, including tab flags cleared by TabStrip1_TabRemoved.
        saveLayout()
        FormKalender.saveLayout()
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem36_Click(sender As Object, e As EventArgs) Handles ButtonItem36.Click
        ' The flag is saved immediately, so it applies on the next start without waiting for the
        ' window to close.
        My.Settings.Debug_Ignore_Bar_Layout = True
        My.Settings.Save()
        Jalnevan.UserMessage("Layout wird nicht geladen", "Debug")

    End Sub

    Private Sub ButtonItem37_Click(sender As Object, e As EventArgs) Handles ButtonItem37.Click
        My.Settings.Debug_Ignore_Bar_Layout = False
        My.Settings.Save()
        Jalnevan.UserMessage("Layout wird geladen", "Debug")

    End Sub

    Private Sub ButtonItemArbeitszeitAuswertung_Click(sender As Object, e As EventArgs) Handles ButtonItemArbeitszeitAuswertung.Click

        FormArbeitszeit.Show()
    End Sub


    Private Sub ButtonItemFeedbackMail_Click(sender As Object, e As EventArgs) Handles ButtonItemFeedback.Click
        ' Unlike the neighbouring buttons, feedback opens modally and blocks the main window until
        ' it is closed.
        FormFeedback.ShowDialog()
    End Sub

    Private Sub ButtonItemTextBst_Click(sender As Object, e As EventArgs) Handles ButtonItemTextBst.Click
        FormTextbausteine.Show()
    End Sub

    Private Sub ButtonItemMessenger_Click(sender As Object, e As EventArgs) Handles ButtonItemMessenger.Click
        FormChat.Show()
    End Sub

    Private Sub ButtonItemUpdateVersion_Click(sender As Object, e As EventArgs) Handles ButtonItemUpdateVersion.Click
        ' Asks the updater for the changeset named in the version text box. A False result shows
        ' an invalid-version message and closes the toast; otherwise the file at speicherort is
        ' started as a process. DoEvents lets the toast paint before the download occupies the UI
        ' thread.
        Dim updater As New updateManager
        Dim Temp As String = Me.TextBoxItemVersionUpdate.ControlText
        ToastNotification.DefaultToastPosition = eToastPosition.MiddleCenter
        ToastNotification.DefaultTimeoutInterval = 1000
        ToastNotification.DefaultToastGlowColor = eToastGlowColor.Red
        ToastNotification.ToastForeColor = Color.AntiqueWhite
        ToastNotification.Show(Me, "Die Version wird auf dem Server gesucht und geladen..." & vbNewLine & "Dieser Vorgang nimmt einige Zeit in Anspruch." & vbNewLine & "Sie können ALGE während dieser Zeit nicht benutzen")
        Application.DoEvents()


        If updater.downloadChangeset(Temp) = False Then
            Jalnevan.UserMessage("Diese Versionsnummer ist ungültig!", "Updatemanager")
            ToastNotification.Close(Me)
            Return
        End If
        ToastNotification.Close(Me)
        Diagnostics.Process.Start(updater.speicherort)

    End Sub

End Class
