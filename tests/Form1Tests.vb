Imports System.Windows.Forms
Imports Xunit

' Drives a shown Form1 as a user does: text in the boxes, a click on a button, the answer label read.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Intro2Classes.Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Types x and y into a group's two boxes, presses its button and returns its answer label.
    Private Function Press(boxes As String, button As String, x As String, y As String) As String
        Dim names = boxes.Split(","c)
        Find(names(0)).Text = x
        Find(names(1)).Text = y
        CType(Find(button), Button).PerformClick()
        Return Find(names(2)).Text
    End Function

    Private Const UsingFunctions = "txtThird,txtFourth,lblFunctionAnswer"
    Private Const UsingAClassObject = "txtFirst,txtSecond,lblClassAnswer"

    <Theory>
    <InlineData(UsingFunctions, "btnAddF", "17")>
    <InlineData(UsingFunctions, "btnSubtractF", "-3")>
    <InlineData(UsingAClassObject, "btnAdd", "17")>
    <InlineData(UsingAClassObject, "btnSubtract", "-3")>
    Public Sub AddAndSubtractShowTheAnswer(boxes As String, button As String, expected As String)
        Assert.Equal(expected, Press(boxes, button, "7", "10"))
    End Sub

    <Theory>
    <InlineData(UsingFunctions, "btnAddF", "btnClearF")>
    <InlineData(UsingAClassObject, "btnAdd", "btnClear")>
    Public Sub ClearEmptiesTheBoxesAndTheAnswer(boxes As String, add As String, clear As String)
        Press(boxes, add, "7", "10")
        Press(boxes, clear, "7", "10")
        For Each name In boxes.Split(","c)
            Assert.Equal("", Find(name).Text)
        Next
    End Sub

    <Fact>
    Public Sub EndClosesTheForm()
        CType(Find("btnEnd"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheProgramStartsAndStaysOpen()
        ' The built program, started with mono as a user starts it, from the copy the build puts beside the tests.
        Using program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Intro2Classes.exe") & """")
            Dim exited = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.False(exited, "the program ended at once")
        End Using
    End Sub

    ' Halves round to even in the functions group; answers beyond Int16 are shown; a box that can't be
    ' read (the placeholder text it starts with, empty, or beyond Int16) is shown in place of the answer.
    <Theory>
    <InlineData(UsingFunctions, "btnAddF", "2.5", "3.5", "6")>
    <InlineData(UsingFunctions, "btnAddF", "30000", "20000", "50000")>
    <InlineData(UsingFunctions, "btnSubtractF", "-30000", "20000", "-50000")>
    <InlineData(UsingAClassObject, "btnAdd", "30000", "20000", "50000")>
    <InlineData(UsingAClassObject, "btnSubtract", "-30000", "20000", "-50000")>
    <InlineData(UsingFunctions, "btnAddF", "txtThird", "10", "Not a number")>
    <InlineData(UsingFunctions, "btnSubtractF", "40000", "10", "Out of range")>
    <InlineData(UsingAClassObject, "btnAdd", "", "10", "Not a number")>
    <InlineData(UsingAClassObject, "btnSubtract", "40000", "10", "Out of range")>
    Public Sub ValuesAtTheEdgesShowTheAnswerOrWhyThereIsNone(boxes As String, button As String, x As String, y As String, expected As String)
        Assert.Equal(expected, Press(boxes, button, x, y))
    End Sub
End Class
