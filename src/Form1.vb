' A form that compares storing integers in an untyped ArrayList with a typed List(Of Integer).
' Some buttons append 10, 11 and 12 to one collection, copy every element into the list box, or
' show the element at index 1 in the label. Two others time 200,000 appends with a Stopwatch. Both
' collections last as long as the form and are never cleared, so values from repeated clicks pile
' up and index reads depend on earlier adds.
Option Strict On
Option Explicit On

Public Class Form1

    'ArrayListを作成する
    Private mcolAlist As New ArrayList
    'Genericコレクションを作成する
    Private mcolGeneric As New System.Collections.Generic.List(Of Integer)

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        With (mcolAlist)
            .Add(10)
            .Add(11)
            .Add(12)
        End With
    End Sub

    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        Dim intTemp As Integer
        Dim ocolKazu As ListBox.ObjectCollection = Me.lstKazu.Items

        'コレクション内のすべての要素を順に処理する
        For Each intTemp In mcolAlist
            ' The list box is never cleared, so each click appends the whole collection again
            ' after any earlier entries.
            ocolKazu.Add(intTemp)
        Next intTemp
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    Private Sub btnPickUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPickUp.Click
        Dim intKazu As Integer

        'ArrayListから値の取り出し
        intKazu = DirectCast(mcolAlist.Item(1), Integer)

        Me.lblKazu.Text = intKazu.ToString()
    End Sub

    Private Sub btnPickUpS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPickUpS.Click
        Dim strTemp As String

        'ArrayListから値の取り出し
        strTemp = DirectCast(mcolAlist.Item(3), String)

        Me.lblKazu.Text = strTemp
    End Sub

    Private Sub btnAddG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddG.Click
        With (mcolGeneric)
            .Add(10)
            .Add(11)
            .Add(12)
        End With
    End Sub

    Private Sub btnListG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListG.Click
        Dim intTemp As Integer
        Dim ocolKazu As ListBox.ObjectCollection = Me.lstKazu.Items

        'コレクション内のすべての要素を順に処理する
        For Each intTemp In mcolGeneric
            ocolKazu.Add(intTemp)
        Next intTemp
    End Sub

    Private Sub btnPickUpG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPickUpG.Click
        Dim intKazu As Integer

        'Genericコレクションから値の取り出し
        intKazu = mcolGeneric.Item(1)

        Me.lblKazu.Text = intKazu.ToString()
    End Sub

    Private Sub btnNonGeneA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNonGeneA.Click
        Dim ostWatch As New Stopwatch
        Dim intTemp As Integer
        ostWatch.Start()
        ' ArrayList stores Object, so each Integer is boxed here, and the measured time includes
        ' that cost.
        For intTemp = 1 To 200000
            mcolAlist.Add(intTemp)
        Next
        ostWatch.Stop()
        Me.lblTime.Text = ostWatch.Elapsed.ToString()
    End Sub

    Private Sub btnGenericA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenericA.Click
        Dim ostWatch As New Stopwatch
        Dim intTemp As Integer
        ostWatch.Start()
        For intTemp = 1 To 200000
            ' This is the same loop as the ArrayList timing, but without boxing, so the two labels
            ' can be compared.
            mcolGeneric.Add(intTemp)
        Next
        ostWatch.Stop()
        Me.lblTime.Text = ostWatch.Elapsed.ToString()
    End Sub
End Class
