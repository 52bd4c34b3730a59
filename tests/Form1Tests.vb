''' <summary>
''' Tests drive Form1 through its controls by name: each test creates and shows a form, clicks
''' buttons with PerformClick, and checks the three output labels through shared helpers. Each form
''' is disposed at the end of its Using block, so no state carries between tests.
''' </summary>
Public Class Form1Tests

    Private Shared Sub Click(form As Form, name As String)
        ' If the named control is absent or not a Button, this line throws instead of clicking.
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    Private Shared Sub AssertLabels(form As Form, ParamArray texts As String())
        ' Only lblOut1 to lblOut3 are compared, so callers must pass at least three texts.
        For i = 0 To 2
            Assert.Equal(texts(i), form.Controls("lblOut" & (i + 1)).Text)
        Next
    End Sub

    <Fact>
    Public Sub StartShowsTitleButtonsAndEmptyLabels()
        Using form As New Form1()
            form.Show()
            Assert.Equal("Multiple assignment statements", form.Text)
            Assert.Equal("Click if you are nice.", form.Controls("btnNice").Text)
            Assert.Equal("Click if you are nasty.", form.Controls("btnNasty").Text)
            AssertLabels(form, "", "", "")
        End Using
    End Sub

    <Fact>
    Public Sub NiceFillsTheThreeLabels()
        Using form As New Form1()
            form.Show()
            Click(form, "btnNice")
            AssertLabels(form, "You are nice.", "You will be a great programmer.", "You are very good looking.")
        End Using
    End Sub

    <Fact>
    Public Sub NastyReplacesNiceAndNiceReplacesNastyBack()
        Using form As New Form1()
            form.Show()
            Click(form, "btnNice")
            Click(form, "btnNasty")
            AssertLabels(form, "You are nasty.", "You will never be a programmer.", "You are very ugly.")
            ' A second nice click shows each button overwrites all three labels.
            Click(form, "btnNice")
            AssertLabels(form, "You are nice.", "You will be a great programmer.", "You are very good looking.")
        End Using
    End Sub
End Class
