''' <summary>
''' Archive dialog: lists the cases saved in the REstore folder. Choosing one stores its number in
''' REcounter__FILE and sets SAVE__FILE = 2, so the next activation of frmMain reads the case back
''' (ReadDataFileOld) and recalculates the current tab.
''' </summary>
Public Class Form43

    Private Sub Form43_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ListBox1.Items.Clear()
        Try
            ' Same names as Writer__FILE writes: RE + the six-digit number.
            Dim files() As String = System.IO.Directory.GetFiles(GetREstoreFolder(), "RE*.txt")
            Array.Sort(files)
            For Each file As String In files
                ListBox1.Items.Add(System.IO.Path.GetFileNameWithoutExtension(file))
            Next
        Catch ex As Exception
        End Try
        ' The last saved case is proposed.
        If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = ListBox1.Items.Count - 1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, ListBox1.DoubleClick
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        Try
            ' The number follows the two-letter prefix, as in GetDataFileCounter.
            frmMain.REcounter__FILE = CInt(ListBox1.SelectedItem.ToString.Substring(2))
            frmMain.SAVE__FILE = 2
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub

End Class
