' One test a job, through Form1 as the program shows it, each reading back what reached the database.
' 002_projektAccess1's tests compile this file through a link, on their own Form1.
<Collection("database")>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' The form under test; each test gets its own, and Start replaces it when a test reopens the
    ''' program.
    ''' </summary>
    Private form As Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from the same two stored
    ''' students and a freshly shown form.
    ''' </summary>
    Public Sub New()
        Db.Reset()
        Start()
    End Sub

    ''' <summary>
    ''' Called again in the middle of a test, after closing the form, so a new Form1 shows only what
    ''' reached the database.
    ''' </summary>
    Private Sub Start()
        form = New Form1()
        form.Show()
    End Sub

    ''' <summary>
    ''' Finds only controls placed straight on the form; a wrong or nested name gives Nothing, and
    ''' the caller's next member access fails.
    ''' </summary>
    Private Function Box(name As String) As Control
        Return form.Controls(name)
    End Function

    Private Function Item(name As String) As ToolStripItem
        Return CType(form.Controls("NxenesitBindingNavigator"), ToolStrip).Items(name)
    End Function

    ''' <summary>
    ''' Focus comes first, so the box still holds focus when a later click saves, as a user's typing
    ''' would.
    ''' </summary>
    Private Sub Type(name As String, text As String)
        Box(name).Focus()
        Box(name).Text = text
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test, closing whichever form Start last opened.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    <Fact>
    Public Sub StartShowsTheFirstStudentAndTheCount()
        Assert.Equal("1", Box("KodiTextBox").Text)
        Assert.Equal("Arta", Box("EmriTextBox").Text)
        Assert.Equal(8.5, CDbl(Box("Mesatarja_LendeveTextBox").Text))
        Assert.Equal(#3/1/2008#, CType(Box("DitelindjaDateTimePicker"), DateTimePicker).Value.Date)
        Assert.Equal("of 2", Item("BindingNavigatorCountItem").Text)
    End Sub

    <Fact>
    Public Sub MoveButtonsBrowseTheStudents()
        ' Each entry is a button name and the Kodi expected after its click: from row 1, Last
        ' gives 2, Previous 1, Next 2 and First 1.
        For Each move In {"BindingNavigatorMoveLastItem 2", "BindingNavigatorMovePreviousItem 1", "BindingNavigatorMoveNextItem 2", "BindingNavigatorMoveFirstItem 1"}
            Dim parts = move.Split(" "c)
            Item(parts(0)).PerformClick()
            Assert.Equal(parts(1), Box("KodiTextBox").Text)
            Assert.Equal(parts(1), Item("BindingNavigatorPositionItem").Text)
        Next
    End Sub

    <Fact>
    Public Sub AddNewThenSaveStoresTheStudentAndLeavesTheCurrentOne()
        Item("BindingNavigatorAddNewItem").PerformClick()
        Type("KodiTextBox", "3")
        Type("EmriTextBox", "Drita")
        Type("Mesatarja_LendeveTextBox", "7.75")
        CType(Box("DitelindjaDateTimePicker"), DateTimePicker).Value = #5/4/2009#
        Item("NxenesitBindingNavigatorSaveItem").PerformClick()

        Dim rows = Db.Stored()
        ' Stored sorts by Kodi, so the new student with Kodi 3 is rows(2).
        Assert.Equal({1, 2, 3}, rows.Select(Function(row) CInt(row("Kodi"))))
        Assert.Equal("Arta", rows(0)("Emri"))
        Assert.Equal({"Drita", 7.75, #5/4/2009#}, {rows(2)("Emri"), rows(2)("Mesatarja Lendeve"), CDate(rows(2)("Ditelindja"))})

        ' Reopening shows the count that is read back from the database, not the one held in
        ' memory.
        form.Close()
        Start()
        Assert.Equal("of 3", Item("BindingNavigatorCountItem").Text)
    End Sub

    <Fact>
    Public Sub EditThenSaveWithoutLeavingTheBoxStoresTheChange()
        ' No click or tab leaves the box before the save.
        Type("EmriTextBox", "Arta B")
        Item("NxenesitBindingNavigatorSaveItem").PerformClick()

        Assert.Equal({"Arta B", "Blerim"}, Db.Stored().Select(Function(row) CStr(row("Emri"))))
    End Sub

    <Fact>
    Public Sub DeleteThenSaveRemovesTheStudent()
        Item("BindingNavigatorMoveNextItem").PerformClick()
        Item("BindingNavigatorDeleteItem").PerformClick()
        Item("NxenesitBindingNavigatorSaveItem").PerformClick()

        ' MoveNext made Kodi 2 the current row, so only Kodi 1 remains.
        Assert.Equal({1}, Db.Stored().Select(Function(row) CInt(row("Kodi"))))
    End Sub

    <Fact>
    Public Sub NewStudentWithoutKodiIsRefusedAndNothingStored()
        Item("BindingNavigatorAddNewItem").PerformClick()
        Type("EmriTextBox", "Pa Kod")

        ' Kodi is the table's primary key, so it refuses null, and the new row without a Kodi
        ' fails when the save ends its edit.
        Assert.Throws(Of NoNullAllowedException)(Sub() Item("NxenesitBindingNavigatorSaveItem").PerformClick())
        Assert.Equal({1, 2}, Db.Stored().Select(Function(row) CInt(row("Kodi"))))
    End Sub
End Class
