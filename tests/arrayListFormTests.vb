' Drives arrayListForm as the program runs it: each button is clicked and its message box read and closed.
Public Class arrayListFormTests
    Implements IDisposable
    Private Const Knight As String = "Magic Tree House: The Knight at Dawn"
    Private Const Fox As String = "The Adventures of Reddy Fox"
    Private Const WinnDixie As String = "Because of Winn-Dixie"

    ''' <summary>
    ''' Each test gets a new instance of this class, so each test starts with a fresh form whose
    ''' list holds only the three books above.
    ''' </summary>
    Private ReadOnly form As New arrayListForm()

    Public Sub New()
        ' Showing the form raises its Load event, which the book tests rely on for their starting
        ' list.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Clicks the button and returns the text of the message box it shows, closing that box.
    Private Function Click(buttonName As String) As String
        Dim text As String = Nothing
        ' The timer is started before the click because PerformClick does not return until the box
        ' is closed; its Tick still fires while the box's modal loop runs.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    ' Any open form other than the one under test is taken as the box, and only
                    ' the first one found. If the button opens nothing, the function returns
                    ' Nothing.
                    If open IsNot form Then
                        text = CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                        ' The timer is stopped before closing so a later tick cannot read or close
                        ' another form.
                        timer.Stop()
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Try
            CType(form.Controls(buttonName), Button).PerformClick()
        Finally
            ' The timer is disposed in Finally so it stops even if the click throws.
            timer.Dispose()
        End Try
        Return text
    End Function

    Private Sub Type(textBoxName As String, text As String)
        form.Controls(textBoxName).Text = text
    End Sub

    ' Checks the list box and the message box both show these lines in order.
    Private Sub AssertShown(shown As String, ParamArray lines As String())
        ' Items are compared as strings, in order.
        Assert.Equal(lines, CType(form.Controls("lstShow"), ListBox).Items.Cast(Of Object).Select(Function(item) item.ToString()))
        ' Every line, including the last, is followed by a newline, so the box for "112", "224"
        ' reads "112" & vbNewLine & "224" & vbNewLine.
        Assert.Equal(String.Join(vbNewLine, lines) & vbNewLine, shown)
    End Sub

    <Fact>
    Public Sub ShowAmountsListsEachAmount()
        AssertShown(Click("btnShowAmounts"), "112", "224", "336", "448", "560", "672")
    End Sub

    <Fact>
    Public Sub ShowBooksListsTheBooksFromLoad()
        AssertShown(Click("btnShowBooks"), Knight, Fox, WinnDixie)
    End Sub

    <Fact>
    Public Sub InsertBookPutsItAtTheLocationAndCountAppends()
        Type("txtBookToInsert", "Charlotte's Web")
        Type("txtLocation", "1")
        ' Locations are zero-based, so 1 puts the new title after the first book.
        AssertShown(Click("btnInsertBook"), Knight, "Charlotte's Web", Fox, WinnDixie)
        Type("txtBookToInsert", "Stuart Little")
        Type("txtLocation", "")
        Assert.Equal("Not a valid location", Click("btnInsertBook"))
        Type("txtLocation", "5")
        ' With four books, 0 to 4 are accepted; 5 and an empty box are rejected, and 4 appends.
        Assert.Equal("Not a valid location", Click("btnInsertBook"))
        Type("txtLocation", "4")
        AssertShown(Click("btnInsertBook"), Knight, "Charlotte's Web", Fox, WinnDixie, "Stuart Little")
    End Sub

    <Fact>
    Public Sub RemoveBookByNameDropsOnlyThatTitle()
        Type("txtRemoveBook", Fox)
        AssertShown(Click("btnRemoveBook"), Knight, WinnDixie)
        Type("txtRemoveBook", "Not a book here")
        ' An unknown title leaves the list unchanged but still shows it.
        AssertShown(Click("btnRemoveBook"), Knight, WinnDixie)
    End Sub

    <Fact>
    Public Sub RemoveBookByIndexDropsTheBookAtThatIndex()
        Type("txtIndexRemove", "x")
        Assert.Equal("Not a valid index", Click("btnIndexRemove"))
        Type("txtIndexRemove", "3")
        ' Three books leave 0 to 2 as the only valid indexes.
        Assert.Equal("Not a valid index", Click("btnIndexRemove"))
        Type("txtIndexRemove", "0")
        AssertShown(Click("btnIndexRemove"), Fox, WinnDixie)
    End Sub

    <Fact>
    Public Sub FindBookGivesItsIndexOrNotFound()
        Type("txtBooktofind", WinnDixie)
        Assert.Equal("The index is 2", Click("btnBooktofind"))
        Type("txtBooktofind", "Not a book here")
        Assert.Equal("Not found", Click("btnBooktofind"))
    End Sub

    <Fact>
    Public Sub FindIfThereSaysWhetherTheBookIsInTheList()
        Type("txtBooktofind", Fox)
        Assert.Equal("Found", Click("btnFindifthere"))
        Type("txtBooktofind", "Not a book here")
        Assert.Equal("Not Found", Click("btnFindifthere"))
    End Sub
End Class
