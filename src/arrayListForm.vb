' A Windows form holds two ArrayLists: a fixed list of integers and a list of book titles that is
' filled when the form loads. Each handler that shows or changes the titles first clears the
' shared displayInfo string and the list box. It then walks the list once, fills both with the
' same items and shows the text in a message box. The insert and index-removal handlers check the
' typed number against the current Count before changing the list. Removal by title and the two
' searches pass the typed text straight to ArrayList, which matches whole values only.
Option Explicit On
Option Strict On
Public Class arrayListForm
    'ArrayList program
    'Illustrates how to add, remove, and find values in an array list
    Dim amounts As New ArrayList From {112, 224, 336, 448, 560, 672}
    ''' <summary>
    ''' kidsBooks starts empty, and Load adds three titles, so indexes 0 to 2 exist before any
    ''' button is used.
    ''' </summary>
    Dim kidsBooks As New ArrayList
    ''' <summary>
    ''' Every display handler shares this string and clears it first; without that, text from the
    ''' previous click would be shown again.
    ''' </summary>
    Dim displayInfo As String = ""

    Private Sub arrayListForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'add values to kidsBooks
        kidsBooks.Add("Magic Tree House: The Knight at Dawn")
        kidsBooks.Add("The Adventures of Reddy Fox")
        kidsBooks.Add("Because of Winn-Dixie")
    End Sub

    Private Sub btnShowAmounts_Click(sender As Object, e As EventArgs) Handles btnShowAmounts.Click
        displayInfo = ""
        lstShow.Items.Clear()
        ' Each element is unboxed to Integer, which works because amounts holds only Integers.
        For Each value As Integer In amounts
            displayInfo &= value.ToString() & vbNewLine
            lstShow.Items.Add(value)
        Next
        'show the content of the ArrayList
        MessageBox.Show(displayInfo, "Data")

    End Sub

    Private Sub btnShowBooks_Click(sender As Object, e As EventArgs) Handles btnShowBooks.Click
        displayInfo = ""
        lstShow.Items.Clear()
        For Each val As String In kidsBooks
            displayInfo &= val & vbNewLine
            lstShow.Items.Add(val)
        Next
        MessageBox.Show(displayInfo, "Data")

    End Sub

    Private Sub btnInsertBook_Click(sender As Object, e As EventArgs) Handles btnInsertBook.Click
        Dim location As Integer
        ' Insert accepts 0 through Count, where Count appends, e.g. 3 with three books adds a fourth.
        If Not Integer.TryParse(txtLocation.Text, location) OrElse location < 0 OrElse location > kidsBooks.Count Then
            MessageBox.Show("Not a valid location")
            Exit Sub
        End If
        displayInfo = ""
        lstShow.Items.Clear()
        kidsBooks.Insert(location, txtBookToInsert.Text)
        For Each val As String In kidsBooks
            displayInfo &= val & vbNewLine
            lstShow.Items.Add(val)
        Next
        MessageBox.Show(displayInfo, "Data")
    End Sub

    Private Sub btnRemoveBook_Click(sender As Object, e As EventArgs) Handles btnRemoveBook.Click
        displayInfo = ""
        lstShow.Items.Clear()
        ' Remove deletes only the first exact, case-sensitive match and does nothing when the
        ' title is absent, so the list is then shown unchanged.
        kidsBooks.Remove(txtRemoveBook.Text)
        For Each val As String In kidsBooks
            displayInfo &= val & vbNewLine
            lstShow.Items.Add(val)
        Next
        MessageBox.Show(displayInfo, "Data")
    End Sub

    Private Sub btnIndexRemove_Click(sender As Object, e As EventArgs) Handles btnIndexRemove.Click
        Dim index As Integer
        ' RemoveAt accepts only 0 through Count - 1, so 3 is refused when three books remain.
        If Not Integer.TryParse(txtIndexRemove.Text, index) OrElse index < 0 OrElse index >= kidsBooks.Count Then
            MessageBox.Show("Not a valid index")
            Exit Sub
        End If
        displayInfo = ""
        lstShow.Items.Clear()
        kidsBooks.RemoveAt(index)
        For Each val As String In kidsBooks
            displayInfo &= val & vbNewLine
            lstShow.Items.Add(val)
        Next
        MessageBox.Show(displayInfo, "Data")

    End Sub

    Private Sub btnBooktofind_Click(sender As Object, e As EventArgs) Handles btnBooktofind.Click
        Dim locationfound As Integer
        ' IndexOf returns the first matching position, or -1 when the title is absent; for
        ' example, "Because of Winn-Dixie" gives 2 right after loading.
        locationfound = kidsBooks.IndexOf(txtBooktofind.Text)
        If locationfound = -1 Then
            'not found condition
            MessageBox.Show("Not found")
        Else
            MessageBox.Show("The index is " & locationfound.ToString)
        End If


    End Sub

    Private Sub btnFindifthere_Click(sender As Object, e As EventArgs) Handles btnFindifthere.Click
        Dim bookFound As Boolean
        ' Contains reads the same text box as btnBooktofind_Click, so both buttons search for one
        ' title, and this one reports only whether it is there.
        bookFound = kidsBooks.Contains(txtBooktofind.Text)
        If bookFound Then
            MessageBox.Show("Found")
        Else
            MessageBox.Show("Not Found")
        End If
    End Sub
End Class
