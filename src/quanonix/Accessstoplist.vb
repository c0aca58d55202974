Public Class Accessstoplist

    ''' <summary>
    ''' The twenty settings that hold the list, in order; 1 to 9 are written with full-width digits.
    ''' </summary>
    Friend Shared ReadOnly Names() As String = {"リスト１", "リスト２", "リスト３", "リスト４", "リスト５", "リスト６", "リスト７", "リスト８", "リスト９", "リスト10",
        "リスト11", "リスト12", "リスト13", "リスト14", "リスト15", "リスト16", "リスト17", "リスト18", "リスト19", "リスト20"}

    ''' <summary>
    ''' The non-empty entries of the list, in order.
    ''' </summary>
    Friend Shared Function Entries() As List(Of String)
        Dim found As New List(Of String)
        For Each name As String In Names
            If CStr(My.Settings(name)) <> "" Then
                found.Add(CStr(My.Settings(name)))
            End If
        Next
        Return found
    End Function

    ''' <summary>
    ''' True when the address contains one of the entries.
    ''' </summary>
    Friend Shared Function IsBlocked(ByVal address As String) As Boolean
        Return Entries().Exists(Function(entry) address.Contains(entry))
    End Function

    Private Sub Accessstoplist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EntryBox.Text = String.Join(vbCrLf, Entries())
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim given As New List(Of String)
        For Each line As String In EntryBox.Lines
            If line.Trim() <> "" Then
                given.Add(line.Trim())
            End If
        Next
        If given.Count > Names.Length Then
            MessageBox.Show("登録できるのは" & Names.Length & "件までです。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        For i As Integer = 0 To Names.Length - 1
            My.Settings(Names(i)) = If(i < given.Count, given(i), "")
        Next
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
