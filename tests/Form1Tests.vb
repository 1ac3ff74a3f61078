Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests drive the form through its controls and read results back from its boxes, the clipboard
''' and Application.OpenForms. The assembly attribute above runs the tests one at a time, because
''' the clipboard and the open-forms list are shared by the whole process.
''' </summary>
Public Class Form1Tests
    ' SHA-1("abc"), the FIPS 180 test vector
    Const AbcSha1 As String = "A9993E364706816ABA3E25717850C26C9CD0D89D"

    ''' <summary>
    ''' Each test shows the form first, because PerformClick raises Click only when the button can
    ''' be selected, and that needs it to be visible.
    ''' </summary>
    Private Shared Function ShownForm() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub GenerateShowsAndCopiesPrefixHashSuffixAtEachLength()
        ' TextBox2 "ab" followed by TextBox1 "c" must hash as SHA-1 of "abc". So the input is
        ' TextBox2 then TextBox1, with the prefix and suffix wrapped around the digest.
        Using f = ShownForm()
            f.TextBox2.Text = "ab"
            f.TextBox1.Text = "c"
            f.TBprefix.Text = "2026"
            f.TBsufix.Text = ".H0k"
            f.Button2.PerformClick()
            Assert.Equal("2026" & AbcSha1 & ".H0k", f.TextBox3.Text)
            Assert.Equal(f.TextBox3.Text, Clipboard.GetText())

            f.RadioButton2.Checked = True
            f.Button2.PerformClick()
            ' The second option keeps the rightmost 20 of the 40 hex digits, here
            ' "25717850C26C9CD0D89D".
            Assert.Equal("2026" & "25717850C26C9CD0D89D" & ".H0k", f.TextBox3.Text)
            Assert.Equal(f.TextBox3.Text, Clipboard.GetText())

            f.RadioButton3.Checked = True
            f.Button2.PerformClick()
            ' The third option keeps only the rightmost 10 digits.
            Assert.Equal("2026" & "6C9CD0D89D" & ".H0k", f.TextBox3.Text)

            ' an accented letter is hashed as its UTF-8 bytes, not as the "?" that stands for any of them
            f.RadioButton1.Checked = True
            f.TextBox1.Text = "caf" & ChrW(&HE9)
            ' TextBox2 still holds "ab", so the hashed text is "ab" followed by the new TextBox1.
            ' With the prefix emptied, only the suffix is added to the full 40-digit digest.
            f.TBprefix.Text = ""
            f.Button2.PerformClick()
            Assert.Equal("EB0B880E6BEA4E6BAFFE43496588A61530C9FCB9" & ".H0k", f.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesEveryBox()
        Using f = ShownForm()
            Dim boxes = {f.TextBox1, f.TextBox2, f.TextBox3, f.TBprefix, f.TBsufix}
            For Each box In boxes
                box.Text = "filled"
            Next
            ' Clearing also empties TextBox3, the result box, not only the inputs.
            f.Button1.PerformClick()
            For Each box In boxes
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SecureMasksThenUncheckingEmptiesAndUnmasks()
        Using f = ShownForm()
            Dim boxes = {f.TextBox1, f.TextBox2, f.TBprefix, f.TBsufix}
            For Each box In boxes
                box.Text = "secret"
            Next
            f.CheckBox1.Checked = True
            For Each box In boxes
                Assert.True(box.UseSystemPasswordChar)
                Assert.Equal("secret", box.Text)
            Next
            ' Unchecking both unmasks and empties the four inputs, so their text is gone rather
            ' than revealed.
            f.CheckBox1.Checked = False
            For Each box In boxes
                Assert.False(box.UseSystemPasswordChar)
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HelpShowsItsMessageBox()
        Using f = ShownForm()
            Dim title As String = Nothing
            Dim text As String = Nothing
            ' The message box is modal, so PerformClick blocks until it closes. The timer ticks
            ' inside that modal loop, finds the window that isn't f, reads it and closes it.
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           If box IsNot f Then
                                               ' Stopping first keeps later ticks from acting while
                                               ' the box is closing.
                                               t.Stop()
                                               title = box.Text
                                               ' Mono's message box paints its text itself and keeps it in a field
                                               text = String.Join(" ", box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Select(Function(field) TryCast(field.GetValue(box), String)))
                                               box.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
                t.Start()
                f.Button3.PerformClick()
            End Using
            ' These asserts run after PerformClick has returned, which is after the timer closed
            ' the box.
            Assert.Equal("MyPass Generator Help", title)
            Assert.Contains("Hit 'Generate' and the result will be copied to the clipboard", text)
        End Using
    End Sub

    <Fact>
    Public Sub ApplicationMakesForm1ItsMainForm()
        Dim app As New Global.mypass.My.MyApplication()
        Dim type = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        ' OnCreateMainForm and MainForm are protected members of the base class, so they are
        ' reached by reflection on that type.
        type.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main = CType(type.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
        Assert.IsType(Of Form1)(main)
        ' The form was never shown, so it is disposed here by hand.
        main.Dispose()
    End Sub
End Class
