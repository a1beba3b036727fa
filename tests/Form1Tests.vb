''' <summary>
''' Drives a shown Form1 by clicking its buttons by control name, then checks the items in the
''' lstKazu list box or the text of a label. The constructor shows a fresh form and Dispose releases
''' it. The two theories run the same steps against paired button sets.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Sub Click(ByVal name As String)
        DirectCast(form.Controls(name), Button).PerformClick()
    End Sub

    Private Function Listed() As Object()
        Return DirectCast(form.Controls("lstKazu"), ListBox).Items.Cast(Of Object)().ToArray()
    End Function

    Private Function Shown(ByVal name As String) As String
        Return form.Controls(name).Text
    End Function

    <Theory>
    <InlineData("btnAdd", "btnList", "btnPickUp")>
    <InlineData("btnAddG", "btnListG", "btnPickUpG")>
    Public Sub AddListPickUp(ByVal add As String, ByVal list As String, ByVal pickUp As String)
        Click(add)
        Click(list)
        ' One add click, then listing, yields exactly 10, 11, 12 in that order.
        Assert.Equal(New Object() {10, 11, 12}, Listed())
        Click(pickUp)
        Assert.Equal("11", Shown("lblKazu"))
    End Sub

    <Fact>
    Public Sub PickUpErrors()
        ' PerformClick runs the handler synchronously, so the handler's exception reaches
        ' Assert.Throws.
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() Click("btnPickUp"))
        Click("btnAdd")
        Click("btnAdd")
        Assert.Throws(Of InvalidCastException)(Sub() Click("btnPickUpS"))
    End Sub

    <Theory>
    <InlineData("btnNonGeneA", "btnPickUp")>
    <InlineData("btnGenericA", "btnPickUpG")>
    Public Sub TimedAdds(ByVal add As String, ByVal pickUp As String)
        Click(add)
        ' The test fails if lblTime's text cannot be parsed as a TimeSpan.
        TimeSpan.Parse(Shown("lblTime"))
        Click(pickUp)
        Assert.Equal("2", Shown("lblKazu"))
    End Sub

    <Fact>
    Public Sub QuitClosesForm()
        Click("btnQuit")
        Assert.True(form.IsDisposed)
    End Sub
End Class
