Imports System.Windows.Forms
Imports Xunit
Imports WindowsApplication1

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The search dialog, driven through its buttons on the display, on a folder tree made here.
''' </summary>
Public Class Form3Tests
    Implements IDisposable

    ''' <summary>
    ''' A fresh random folder under the temp path gives each test its own tree, and Dispose deletes
    ''' it whole.
    ''' </summary>
    Private ReadOnly root As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly search As Form3

    Public Sub New()
        ' The tree holds two .ques files, one of them in a subfolder, beside a .txt file that the
        ' search is expected to leave out.
        IO.Directory.CreateDirectory(IO.Path.Combine(root, "sub"))
        IO.File.WriteAllText(IO.Path.Combine(root, "apple.ques"), "")
        IO.File.WriteAllText(IO.Path.Combine(root, "sub", "banana.ques"), "")
        IO.File.WriteAllText(IO.Path.Combine(root, "sub", "cherry.txt"), "")
        Module1.Log = root & "\"
        ' Clearing load1 lets a test that picks nothing assert that it is still Nothing.
        Module1.load1 = Nothing
        ' The dialog is built only after Log is set, so its Load sees this folder.
        search = New Form3
        search.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        search.Dispose()
        IO.Directory.Delete(root, True)
    End Sub

    Private Function Found() As String()
        ' Sorting makes the assertions independent of the order in which the search adds names.
        Return search.ListBox1.Items.Cast(Of String)().OrderBy(Function(n) n).ToArray()
    End Function

    <Fact>
    Public Sub SearchListsQuestionFilesInSubFoldersWithAndWithoutKeyword()
        Assert.Equal(Module1.Log, search.MaskedTextBox1.Text)
        search.Button3.PerformClick()
        ' Names come back without folder or extension, the subfolder's file is included and the
        ' .txt file is not.
        Assert.Equal({"apple", "banana"}, Found())
        search.TextBox1.Text = "nan"
        search.Button3.PerformClick()
        Assert.Equal({"banana"}, Found())
    End Sub

    ''' <summary>Clicks 検索 and counts the message boxes shown meanwhile, each closed as a user would.</summary>
    Private Function MessagesOnSearch() As Integer
        Dim shown As Integer = 0
        ' A message box runs its own modal loop, which still dispatches this Timer's ticks, so
        ' each tick can close whatever form besides the dialog is open while PerformClick is still
        ' blocked inside it.
        Using user As New Timer With {.Interval = 200}
            AddHandler user.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot search).ToArray()
                        shown += 1
                        box.Close()
                    Next
                End Sub
            user.Start()
            search.Button3.PerformClick()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub SearchOfAFolderSinceDeletedSaysSoAndListsNothing()
        search.Button3.PerformClick()
        ' The first search succeeds, then the folder is moved away so the next search finds it
        ' gone; Finally moves it back so Dispose can delete it.
        IO.Directory.Move(root, root & "gone")
        Try
            Assert.Equal(1, MessagesOnSearch())
        Finally
            IO.Directory.Move(root & "gone", root)
        End Try
        ' The earlier search's results must be cleared too.
        Assert.Empty(search.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub PickingWithNothingSelectedDoesNothing()
        search.Button3.PerformClick()
        search.Button4.PerformClick()
        Assert.Null(Module1.load1)
        Assert.True(search.Visible)
    End Sub

    ''' <summary>選択 is run whole by ProgramTests; this is the double-click.</summary>
    <Fact>
    Public Sub DoubleClickingAResultHandsItsPathToTheCaller()
        ' Starting from True shows that the double-click is what clears it.
        Module1.cansel = True
        search.Button3.PerformClick()
        search.ListBox1.SelectedItem = "banana"
        ' OnDoubleClick is protected, so reflection raises the DoubleClick event as a user's
        ' double-click would.
        GetType(ListBox).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(search.ListBox1, {EventArgs.Empty})
        ' load1 carries the path without its extension, and the caller appends ".ques".
        Assert.EndsWith("banana", Module1.load1)
        Assert.True(IO.File.Exists(Module1.load1 & ".ques"))
        Assert.False(Module1.cansel)
        Assert.True(search.IsDisposed)
    End Sub

    <Fact>
    Public Sub CancelTellsTheCallerToStop()
        ' Starting from False shows that cancelling sets it.
        Module1.cansel = False
        search.Button2.PerformClick()
        Assert.True(Module1.cansel)
        Assert.True(search.IsDisposed)
    End Sub

End Class
