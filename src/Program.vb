''' <summary>
''' The start: the search dialog (Form3) over and over, each chosen question file printed on Form5,
''' until the search is cancelled.
''' </summary>
Module Program

    <STAThread()>
    Sub Main()
        Do
            ' A new Form3 each time, so that its Load shows the folder kept in Log.
            Dim search As New Form3
            ' Only a pick (選択 or a double-click) clears this, so closing the dialog any other way ends too.
            cansel = True
            search.ShowDialog()
            If cansel Then
                Exit Do
            End If
            ' The file's lines, in order, fill the sixteen boxes; missing lines leave a box empty.
            Dim lines() As String = System.IO.File.ReadAllLines(load1 & ".ques")
            ReDim Preserve lines(15)
            rText1 = lines(0)
            rText2 = lines(1)
            rText3 = lines(2)
            rText4 = lines(3)
            rText5 = lines(4)
            rText6 = lines(5)
            rText7 = lines(6)
            rText8 = lines(7)
            rText9 = lines(8)
            rText10 = lines(9)
            rText11 = lines(10)
            rText12 = lines(11)
            rText13 = lines(12)
            rText14 = lines(13)
            rText15 = lines(14)
            rText16 = lines(15)
            Dim sheet As New Form5
            sheet.ShowDialog()
        Loop
    End Sub

End Module
