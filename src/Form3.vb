''' <summary>
''' A dialog that searches a chosen folder and all of its subfolders for files ending in .ques,
''' optionally filtered by a keyword, and lets the user pick one. ListBox1 shows each file name
''' without its extension, and ListBox2 holds the full path at the same index, so a selection in
''' ListBox1 is looked up in ListBox2. Picking an entry stores that path, minus its last extension,
''' in load1, sets LoadFile, clears cansel and closes the form. The cancel button sets cansel
''' instead. The last folder chosen is kept in Log, which is reused on load and as the browser's
''' starting folder.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Browsing starts at Log when it is set, otherwise at a fixed default folder.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Log <> "" Then
            Me.FolderBrowserDialog1.SelectedPath = Log
        Else
            Me.FolderBrowserDialog1.SelectedPath = "C:\Users\user\Documents\"
        End If
        'フォルダを選択するダイアログを表示する
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        Me.FolderBrowserDialog1.Description = "検索するフォルダを指定して下さい。"
        If Me.FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A backslash is appended so the text and Log always end in "\" after a pick.
            Me.MaskedTextBox1.Text = Me.FolderBrowserDialog1.SelectedPath & "\"
            Log = MaskedTextBox1.Text
        End If
    End Sub

    Private Sub ListBox1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.Text = "" Then
            Exit Sub
        End If
        LoadFile = True
        ' The full path is taken from ListBox2, not the displayed name from ListBox1, so it relies
        ' on both lists being filled in the same order.
        load1 = ListBox2.Items(ListBox1.SelectedIndex)
        If InStr(1, load1, ".") > 0 Then '.が存在する場合
            ' InStrRev is 1-based. For "C:\a\q1.ques" the last dot is at 8, so Left keeps 7
            ' characters and gives "C:\a\q1".
            load1 = Microsoft.VisualBasic.Left(load1, InStrRev(load1, ".") - 1)  '一番最後の点の位置を求めて文字切り出し関数に渡す
        End If
        Debug.WriteLine(load1)
        ' The form closes only when fPrint is 0 or 1, and both cases do the same thing.
        If fPrint = 0 Then

            cansel = False
            Close()

        ElseIf fPrint = 1 Then
            cansel = False
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the double-click handler, for users who select and then press the button.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If ListBox1.Text = "" Then
            Exit Sub
        End If
        LoadFile = True
        load1 = ListBox2.Items(ListBox1.SelectedIndex)
        If InStr(1, load1, ".") > 0 Then '.が存在する場合
            load1 = Microsoft.VisualBasic.Left(load1, InStrRev(load1, ".") - 1)  '一番最後の点の位置を求めて文字切り出し関数に渡す
        End If
        Debug.WriteLine(load1)
        If fPrint = 0 Then

            cansel = False
            Close()

        ElseIf fPrint = 1 Then
            cansel = False
            Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Closing with cansel set to True lets the code that opened the form tell a cancel from a
        ' pick.
        cansel = True
        Close()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If MaskedTextBox1.Text = "" Then
            MessageBox.Show("どこを探すか指定していません！")
        Else
            If TextBox1.Text = "" Then

                ListBox1.Items.Clear()
                ListBox2.Items.Clear()
                Dim files() As String  '任意の変数名を設定する
                Try
                    ' "**.ques" matches any name ending in .ques. With AllDirectories, one
                    ' unreadable subfolder throws and ends the whole search instead of being
                    ' skipped.
                    files = System.IO.Directory.GetFiles(MaskedTextBox1.Text, _
                            "**.ques", _
                            System.IO.SearchOption.AllDirectories)
                Catch ex As Exception When TypeOf ex Is System.IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
                    ' The folder was deleted since it was chosen, or a sub-folder may not be read.
                    MsgBox("検索できませんでした" & vbCrLf & ex.Message)
                    Exit Sub
                End Try
                Dim filepath As String
                ' Paths are added to ListBox2 before the names go into ListBox1, keeping the two
                ' lists index-aligned.
                For Each filepath In files
                    'フルパスを取得する
                    ListBox2.Items.Add(System.IO.Path.GetFullPath(filepath))  '一致するファイル名を一覧表示
                    Debug.WriteLine("test#" & System.IO.Path.GetFullPath(filepath))
                Next filepath

                ' Both lists were already cleared, so with no match they stay empty.
                If files.Length = 0 Then
                    MsgBox("見つかりませんでした")
                    Exit Sub
                End If
                Dim i As Integer
                For i = 0 To files.Length - 1
                    Dim fileName As String = System.IO.Path.GetFileName(files(i))
                    If InStr(1, fileName, ".") > 0 Then '.が存在する場合
                        ' Only the last extension is removed, so "a.b.ques" is shown as "a.b".
                        fileName = Microsoft.VisualBasic.Left(fileName, InStrRev(fileName, ".") - 1)  '一番最後の点の位置を求めて文字切り出し関数に渡す
                    End If
                    ListBox1.Items.Add(fileName)
                Next i
            Else
                ListBox1.Items.Clear()
                ListBox2.Items.Clear()
                Dim files() As String  '任意の変数名を設定する
                Try
                    ' The keyword sits between wildcards. For example, "math" gives "*math*.ques",
                    ' which matches any name containing it before the extension.
                    files = System.IO.Directory.GetFiles(MaskedTextBox1.Text, _
                            "*" & TextBox1.Text & "*.ques", _
                            System.IO.SearchOption.AllDirectories)
                Catch ex As Exception When TypeOf ex Is System.IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException
                    ' As above, or the keyword holds a path separator or other characters no pattern takes.
                    MsgBox("検索できませんでした" & vbCrLf & ex.Message)
                    Exit Sub
                End Try
                Dim filepath As String
                For Each filepath In files
                    'フルパスを取得する
                    ListBox2.Items.Add(System.IO.Path.GetFullPath(filepath))  '一致するファイル名を一覧表示
                    Debug.WriteLine("test#" & System.IO.Path.GetFullPath(filepath))
                Next filepath

                If files.Length = 0 Then
                    MsgBox("見つかりませんでした")
                    Exit Sub
                End If
                Dim i As Integer
                For i = 0 To files.Length - 1
                    Dim fileName As String = System.IO.Path.GetFileName(files(i))
                    If InStr(1, fileName, ".") > 0 Then '.が存在する場合
                        fileName = Microsoft.VisualBasic.Left(fileName, InStrRev(fileName, ".") - 1)  '一番最後の点の位置を求めて文字切り出し関数に渡す
                    End If
                    ListBox1.Items.Add(fileName)
                Next i
            End If
        End If
    End Sub

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Log <> "" Then
            ' The folder kept in Log is restored, so a search can be rerun without browsing again.
            MaskedTextBox1.Text = Log
        End If
    End Sub
End Class
