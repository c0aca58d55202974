Public Class Accessstoplist

    ''' <summary>
    ''' The twenty settings that hold the list, in order; 1 to 9 are written with full-width digits.
    ''' </summary>
    Friend Shared ReadOnly Names() As String = {"リスト１", "リスト２", "リスト３", "リスト４", "リスト５", "リスト６", "リスト７", "リスト８", "リスト９", "リスト10",
        "リスト11", "リスト12", "リスト13", "リスト14", "リスト15", "リスト16", "リスト17", "リスト18", "リスト19", "リスト20"}

    ''' <summary>
    ''' True when the address contains one of the non-empty entries.
    ''' </summary>
    Friend Shared Function IsBlocked(ByVal address As String) As Boolean
        For Each name As String In Names
            Dim entry As String = CStr(My.Settings(name))
            If entry <> "" AndAlso address.Contains(entry) Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Sub Accessstoplist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim entries As New List(Of String)
        For Each name As String In Names
            If CStr(My.Settings(name)) <> "" Then
                entries.Add(CStr(My.Settings(name)))
            End If
        Next
        EntryBox.Text = String.Join(vbCrLf, entries)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim entries As New List(Of String)
        For Each line As String In EntryBox.Lines
            If line.Trim() <> "" Then
                entries.Add(line.Trim())
            End If
        Next
        If entries.Count > Names.Length Then
            MessageBox.Show("登録できるのは" & Names.Length & "件までです。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        For i As Integer = 0 To Names.Length - 1
            My.Settings(Names(i)) = If(i < entries.Count, entries(i), "")
        Next
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
