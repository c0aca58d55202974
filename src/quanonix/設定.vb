' Runs a settings dialog that copies persisted values from My.Settings into its controls on Load,
' and on OK or Apply writes them back, saves them, and pushes the same values straight onto the
' open Form1 browser and the Sauce text view. On/off options are stored either as 1/0 integers or,
' for the three bar toggles, as "yes"/"no" strings, and each handler converts between those and
' checkbox states. A separate tab, usable only by an administrator account, clears browser data by
' launching RunDll32 once for each checked item.
Imports System.Runtime.InteropServices
Public Class 設定
    ''' <summary>
    ''' Takes a HandleRef so the wrapping button stays alive for the duration of the native call; it
    ''' is used only at the end of Load to mark Button2.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessage" _
(ByVal hWnd As System.Runtime.InteropServices.HandleRef, ByVal Msg As UInt32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    ''' <summary>
    ''' Checked each time TabPage5 is entered, to keep non-administrators off the data-clearing tab.
    ''' </summary>
    Private Declare Function IsUserAnAdmin Lib "shell32.dll" () As Boolean
    Private Sub 設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Dim arg As String
        arg = My.Settings.ホームページ
        startpage.Text = arg
        ' arg is a String, so comparing it with 0 relies on Visual Basic converting it to a
        ' number; a stored 0 unchecks the box and any other number checks it.
        arg = My.Settings.スクリプトエラー表示有無
        If arg = 0 Then
            スクリプトエラー.Checked = False
        Else
            スクリプトエラー.Checked = True
        End If
        arg = My.Settings.独自ショートカットメニュー使用有無
        If arg = 0 Then
            独自.Checked = False
        Else
            独自.Checked = True
        End If
        arg = My.Settings.ホームページ設定
        ' A stored 1 selects RadioButton1 and any other value selects RadioButton2; checking
        ' either raises its CheckedChanged handler, which enables or disables the custom home page
        ' controls to match.
        If arg = 1 Then
            RadioButton1.Checked = True
        Else
            RadioButton2.Checked = True
        End If
        ' The bar settings are strings, and only an exact "yes" counts as shown; Load also syncs
        ' Form1's matching menu items, so they change even if the dialog is later cancelled.
        arg = My.Settings.ツールバー表示

        If arg = "yes" Then

            Form1.ツールバーToolStripMenuItem.Checked = True
            ツール.Checked = True
        Else

            Form1.ツールバーToolStripMenuItem.Checked = False
            ツール.Checked = False
        End If
        arg = My.Settings.ステータスバー表示
        If arg = "yes" Then
            Form1.ステータスバーToolStripMenuItem.Checked = True
            ステータス.Checked = True
        Else
            Form1.ステータスバーToolStripMenuItem.Checked = False
            ステータス.Checked = False
        End If
        arg = My.Settings.メニューバー表示
        If arg = "yes" Then
            Form1.メニューバーToolStripMenuItem.Checked = True
            メニュー.Checked = True
        Else
            Form1.メニューバーToolStripMenuItem.Checked = False
            メニュー.Checked = False
        End If

        ' Stored indexes are restored as they are, so each must be -1 or less than the item count
        ' of its combo box, or setting SelectedIndex throws.
        encode.SelectedIndex = My.Settings.エンコード
        hozon.SelectedIndex = My.Settings.保存エンコード
        Dim arg2 As Integer
        arg2 = My.Settings.文字を折り返さない
        If arg2 = 0 Then
            NoWrapCheckBox.Checked = False
        Else
            NoWrapCheckBox.Checked = True
        End If
        arg2 = My.Settings.ハイパーリンクの無効
        If arg2 = 0 Then
            haipa.Checked = False
        Else
            haipa.Checked = True
        End If
        ' The cursor is reset before the shield step, which does not depend on the settings.
        Me.Cursor = Cursors.Default
        Const BCM_FIRST As UInt32 = &H1600
        ' With wParam 0 and lParam 1 this message asks the button to draw the Windows elevation
        ' shield, marking Button2 as an action that needs administrator rights.
        Const BCM_SETSHIELD As UInt32 = (BCM_FIRST + 12)
        Dim runButton As HandleRef = New System.Runtime.InteropServices.HandleRef(Me.Button2, Me.Button2.Handle)

        Const TRUE_ As UInteger = 1
        SendMessage(runButton, BCM_SETSHIELD, IntPtr.Zero, CType(TRUE_, IntPtr))
    End Sub

    ''' <summary>
    ''' Cancel closes without saving.
    ''' </summary>
    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does the same work as ApplyButton_Click and then closes the dialog, so any change to one
    ''' handler has to be copied to the other.
    ''' </summary>
    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        Me.Cursor = Cursors.WaitCursor
        My.Settings.ホームページ = startpage.Text
        If スクリプトエラー.Checked Then
            My.Settings.スクリプトエラー表示有無 = 1
            ' The checkbox means "show script errors", so ScriptErrorsSuppressed is always set to
            ' the opposite of the stored flag.
            Form1.Web.ScriptErrorsSuppressed = False
        Else
            My.Settings.スクリプトエラー表示有無 = 0
            Form1.Web.ScriptErrorsSuppressed = True
        End If
        If 独自.Checked Then
            My.Settings.独自ショートカットメニュー使用有無 = 1
            ' Checked means the program supplies its own shortcut menu, so the built-in WebBrowser
            ' context menu is turned off.
            Form1.Web.IsWebBrowserContextMenuEnabled = False
        Else
            My.Settings.独自ショートカットメニュー使用有無 = 0

            Form1.Web.IsWebBrowserContextMenuEnabled = True
        End If


        If RadioButton1.Checked Then
            ' Writes 1 or 2, the values that Load reads back when it picks the radio button.
            My.Settings.ホームページ設定 = 1
        Else
            My.Settings.ホームページ設定 = 2
        End If


        ' For each of the three bars this stores "yes" or "no", sets the strip's visibility on
        ' Form1 and syncs the matching menu item check, so all three stay in agreement.
        If ツール.Checked Then
            My.Settings.ツールバー表示 = "yes"
            Form1.ToolStrip1.Visible = True
            Form1.ツールバーToolStripMenuItem.Checked = True

        Else
            ツール.Checked = False
            My.Settings.ツールバー表示 = "no"
            Form1.ToolStrip1.Visible = False
            Form1.ツールバーToolStripMenuItem.Checked = False
        End If

        If メニュー.Checked Then
            My.Settings.メニューバー表示 = "yes"
            Form1.MenuStrip1.Visible = True
            Form1.メニューバーToolStripMenuItem.Checked = True
        Else
            メニュー.Checked = False
            My.Settings.メニューバー表示 = "no"
            Form1.MenuStrip1.Visible = False
            Form1.メニューバーToolStripMenuItem.Checked = False
        End If
        If ステータス.Checked Then
            My.Settings.ステータスバー表示 = "yes"
            Form1.ステータス.Visible = True
            Form1.ステータスバーToolStripMenuItem.Checked = True
        Else
            ステータス.Checked = False
            My.Settings.ステータスバー表示 = "no"
            Form1.ステータス.Visible = False
            Form1.ステータスバーToolStripMenuItem.Checked = False
        End If
        My.Settings.エンコード = encode.SelectedIndex
        My.Settings.保存エンコード = hozon.SelectedIndex
        If NoWrapCheckBox.Checked Then
            My.Settings.文字を折り返さない = 1
            ' Inverted, like the script error flag: a checked NoWrapCheckBox stores 1 and turns
            ' word wrap off on Sauce.kekka.
            Sauce.kekka.WordWrap = False
        Else
            My.Settings.文字を折り返さない = 0
            Sauce.kekka.WordWrap = True
        End If
        If haipa.Checked Then
            My.Settings.ハイパーリンクの無効 = 1
            ' A checked haipa stores 1 and turns off URL detection, so links in Sauce.kekka are
            ' shown as plain text.
            Sauce.kekka.DetectUrls = False
        Else
            My.Settings.ハイパーリンクの無効 = 0
            Sauce.kekka.DetectUrls = True
        End If
        ' Saving persists the values for later runs; without this call they would last only for
        ' the current session.
        My.Settings.Save()
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same steps as OkButton_Click, but the dialog stays open so the user can keep adjusting
    ''' settings.
    ''' </summary>
    Private Sub ApplyButton_Click(sender As Object, e As EventArgs) Handles ApplyButton.Click
        Me.Cursor = Cursors.WaitCursor
        My.Settings.ホームページ = startpage.Text
        If スクリプトエラー.Checked Then
            My.Settings.スクリプトエラー表示有無 = 1
            Form1.Web.ScriptErrorsSuppressed = False
        Else
            My.Settings.スクリプトエラー表示有無 = 0
            Form1.Web.ScriptErrorsSuppressed = True
        End If
        If 独自.Checked Then
            My.Settings.独自ショートカットメニュー使用有無 = 1
            Form1.Web.IsWebBrowserContextMenuEnabled = False
        Else
            My.Settings.独自ショートカットメニュー使用有無 = 0

            Form1.Web.IsWebBrowserContextMenuEnabled = True
        End If

        If RadioButton1.Checked Then
            My.Settings.ホームページ設定 = 1
        Else
            My.Settings.ホームページ設定 = 2
        End If


        If ツール.Checked Then
            My.Settings.ツールバー表示 = "yes"
            Form1.ToolStrip1.Visible = True
            Form1.ツールバーToolStripMenuItem.Checked = True

        Else
            ツール.Checked = False
            My.Settings.ツールバー表示 = "no"
            Form1.ToolStrip1.Visible = False
            Form1.ツールバーToolStripMenuItem.Checked = False
        End If

        If メニュー.Checked Then
            My.Settings.メニューバー表示 = "yes"
            Form1.MenuStrip1.Visible = True
            Form1.メニューバーToolStripMenuItem.Checked = True
        Else
            メニュー.Checked = False
            My.Settings.メニューバー表示 = "no"
            Form1.MenuStrip1.Visible = False
            Form1.メニューバーToolStripMenuItem.Checked = False
        End If
        If ステータス.Checked Then
            My.Settings.ステータスバー表示 = "yes"
            Form1.ステータス.Visible = True
            Form1.ステータスバーToolStripMenuItem.Checked = True
        Else
            ステータス.Checked = False
            My.Settings.ステータスバー表示 = "no"
            Form1.ステータス.Visible = False
            Form1.ステータスバーToolStripMenuItem.Checked = False
        End If
        My.Settings.エンコード = encode.SelectedIndex
        My.Settings.保存エンコード = hozon.SelectedIndex
        If NoWrapCheckBox.Checked Then
            My.Settings.文字を折り返さない = 1
            Sauce.kekka.WordWrap = False
        Else
            My.Settings.文字を折り返さない = 0
            Sauce.kekka.WordWrap = True
        End If
        If haipa.Checked Then
            My.Settings.ハイパーリンクの無効 = 1
            Sauce.kekka.DetectUrls = False
        Else
            My.Settings.ハイパーリンクの無効 = 0
            Sauce.kekka.DetectUrls = True
        End If
        My.Settings.Save()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        Dim cdlg As New ColorDialog()
        cdlg.AllowFullOpen = True
        cdlg.FullOpen = True
        If cdlg.ShowDialog() = DialogResult.OK Then

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Copies the address currently in Form1's address box into the start page field.
        startpage.Text = Form1.adrs.Text
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' Disables the custom home page controls while RadioButton2 is chosen;
        ' RadioButton1_CheckedChanged enables them again.
        Label2.Enabled = False
        startpage.Enabled = False
        Button1.Enabled = False
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Label2.Enabled = True
        startpage.Enabled = True
        Button1.Enabled = True
    End Sub

    Private Sub TabPage5_Enter(sender As Object, e As EventArgs) Handles TabPage5.Enter
        ' Enter fires whenever the tab is shown, so a non-administrator gets an error message and
        ' is moved back to TabPage1 before reaching the controls.
        If IsUserAnAdmin() Then
        Else
            MessageBox.Show("この機能を使用するには管理者としてログインする必要があります。" & vbCrLf & "現在のユーザーではこの機能は使用できません。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TabControl1.SelectedTab = TabPage1
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' anyChecked becomes 1 if any item is checked. This stops the confirmation from appearing
        ' with nothing to delete.
        Dim anyChecked As Integer = 0
        If ie_ichiji.Checked = True Then
            anyChecked = 1
        End If
        If password.Checked = True Then
            anyChecked = 1
        End If
        If form_data.Checked = True Then
            anyChecked = 1
        End If
        If cookie.Checked = True Then
            anyChecked = 1
        End If
        If etsuranrireki.Checked = True Then
            anyChecked = 1
        End If
        If anyChecked = 0 Then
            MessageBox.Show("削除する項目が選択されていません。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            ' The default button is Button2 (No), so pressing Enter on the prompt does not start a
            ' deletion.
            If MessageBox.Show("選択されている項目を削除しますか？", "軽量ブラウザ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                Me.Cursor = Cursors.WaitCursor
                If ie_ichiji.Checked = True Then
                    ' Each checked item starts RunDll32 with ClearMyTracksByProcess and its own
                    ' numeric argument; WaitForExit runs them one after another and delays the
                    ' completion message until all have ended, with the UI blocked meanwhile.
                    Dim rundll As System.Diagnostics.Process = Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 8")
                    rundll.WaitForExit()
                    rundll.Dispose()
                End If
                If password.Checked = True Then
                    Dim rundll As System.Diagnostics.Process = Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 32")
                    rundll.WaitForExit()
                    rundll.Dispose()
                End If

                If form_data.Checked = True Then
                    Dim rundll As System.Diagnostics.Process = Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 16")
                    rundll.WaitForExit()
                    rundll.Dispose()
                End If
                If cookie.Checked = True Then
                    Dim rundll As System.Diagnostics.Process = Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 2")
                    rundll.WaitForExit()
                    rundll.Dispose()
                End If
                If etsuranrireki.Checked = True Then
                    Dim rundll As System.Diagnostics.Process = Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 1")
                    rundll.WaitForExit()
                    rundll.Dispose()
                End If
                Me.Cursor = Cursors.Default
                MessageBox.Show("ブラウザーの痕跡削除が完了しました。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Checks all five deletion items at once; Button3_Click clears them all.
        ie_ichiji.Checked = True
        password.Checked = True
        form_data.Checked = True
        cookie.Checked = True
        etsuranrireki.Checked = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ie_ichiji.Checked = False
        password.Checked = False
        form_data.Checked = False
        cookie.Checked = False
        etsuranrireki.Checked = False
    End Sub
End Class
