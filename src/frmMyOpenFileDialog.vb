''' <summary>
''' Lets the user pick one file from the StartDir folder that matches the Filter pattern, showing
''' each file with an icon chosen from words in its name. Selecting a file shows a description read
''' from a same-named .txt file beside it. OK or a double-click closes the form with
''' DialogResult.OK, and Cancel closes it with DialogResult.Cancel. StartDir and Filter must be set
''' before the form loads, because Load reads them only once to fill the list.
''' </summary>
Public Class frmMyOpenFileDialog
    ''' <summary>
    ''' Defaults to the current directory with a trailing backslash; Path.Combine later joins file
    ''' names to it either way.
    ''' </summary>
    Public StartDir As String = My.Computer.FileSystem.CurrentDirectory & "\"
    ''' <summary>
    ''' Used as the search pattern for DirectoryInfo.GetFiles, so wildcards such as "*.dat" work
    ''' here.
    ''' </summary>
    Public Filter As String = "*.*"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmMyOpenFileDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim files As System.IO.FileInfo()
        Dim di As System.IO.DirectoryInfo
        Dim fi As System.IO.FileInfo
        Dim lvi As ListViewItem
        Dim strErrMsg As String = ""

        Me.Text = "Vyberte soubor s otázkami"
        Me.lvDirFiles.View = View.Details
        Me.lvDirFiles.SmallImageList = imgList1

        Me.lvDirFiles.Columns.Clear()
        Me.tbDesc.Text = ""
        ' Clear removes columns as well as items, which is why the single column is added again
        ' afterwards.
        Me.lvDirFiles.Clear()
        Me.lvDirFiles.Items.Clear()
        Me.lvDirFiles.Refresh()
        Me.lvDirFiles.Columns.Add("Filename", 250, HorizontalAlignment.Left)
        Me.lvDirFiles.HeaderStyle = ColumnHeaderStyle.None
        Me.lvDirFiles.MultiSelect = False

        di = New System.IO.DirectoryInfo(Me.StartDir)
        ' A StartDir that does not exist makes GetFiles throw, and Load does not catch it.
        files = di.GetFiles(Me.Filter)

        For Each fi In files 'Each Creating the file listview.
            ' The item starts with image 3, but the If chain below always replaces it.
            lvi = lvDirFiles.Items.Add(System.IO.Path.GetFileName(fi.FullName), 3)

            ' Both sides are upper-cased to make the match case-insensitive, and the first
            ' matching branch wins, so "KdoKralove.dat" gets image 1, not 3.
            If lvi.Text.ToUpper Like "*Kdo*".ToUpper Then
                lvi.ImageIndex = 1
            ElseIf lvi.Text.ToUpper Like "*O_kom*".ToUpper Then
                lvi.ImageIndex = 1
            ElseIf lvi.Text.ToUpper Like "*Zeny*".ToUpper Then
                lvi.ImageIndex = 2
            ElseIf lvi.Text.ToUpper Like "*Kralove*".ToUpper Then
                lvi.ImageIndex = 3
            ElseIf lvi.Text.ToUpper Like "*Zvirata*".ToUpper Then
                lvi.ImageIndex = 4
            ElseIf lvi.Text.ToUpper Like "*Rostliny*".ToUpper Then
                lvi.ImageIndex = 5
            ElseIf lvi.Text.ToUpper Like "*Kolik*".ToUpper Then
                lvi.ImageIndex = 6
            ElseIf lvi.Text.ToUpper Like "*znamena*".ToUpper Then
                lvi.ImageIndex = 7
            ElseIf lvi.Text.ToUpper Like "*Knih*".ToUpper Then
                lvi.ImageIndex = 8
            Else
                lvi.ImageIndex = 0
            End If
        Next
        ' Setting Sorting after the items are added sorts the existing list by file name.
        Me.lvDirFiles.Sorting = SortOrder.Ascending
    End Sub

    Private Sub lvDirFiles_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvDirFiles.DoubleClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub lvDirFiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvDirFiles.SelectedIndexChanged
        ' The box is cleared first, so it stays empty when the selection is removed.
        Me.tbDesc.Text = ""

        ' MultiSelect is off, so the count is either 0 or 1.
        If Me.lvDirFiles.SelectedItems.Count = 1 Then
            Me.tbDesc.Text = Me.lvDirFiles.SelectedItems(0).Text
            Dim MyStreamReader As System.IO.TextReader
            Dim NxtLine As String = ""
            Dim strFilename As String = ""
            Try
                ' The description has the same base name with ".txt", e.g. "Kdo.dat" gives
                ' "Kdo.txt", looked up in StartDir beside the listed file.
                strFilename = System.IO.Path.GetFileNameWithoutExtension(Me.lvDirFiles.SelectedItems(0).Text) & ".txt"
                ' Encoding.Default reads the file in the system's ANSI code page.
                MyStreamReader = New System.IO.StreamReader(System.IO.Path.Combine(Me.StartDir, strFilename), System.Text.Encoding.Default)
                Me.tbDesc.Text = MyStreamReader.ReadToEnd()
                MyStreamReader.Close()
            Catch
                ' Any exception, including a read error on a file that exists, ends up showing
                ' this not-found message.
                Me.tbDesc.Text = "Soubor s detailním popisem otázek " & strFilename & " nebyl nalezen."
            End Try
        Else

        End If
    End Sub

End Class
