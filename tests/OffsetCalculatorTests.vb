Imports System.Windows.Forms
Imports Xunit
Imports offset_calculator

''' <summary>
''' Tests drive the calculator form through its real buttons, text boxes and menus, and check the
''' text left in the answer box.
''' </summary>
Public Class OffsetCalculatorTests

    ' Reaches the protected step in which the program's start picks its main form.
    Private Class StartProbe
        Inherits offset_calculator.My.MyApplication

        ''' <summary>
        ''' Runs the startup step that assigns MainForm, then returns whatever form that step chose,
        ''' so the test can inspect it without starting the application.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' The form is shown because Button.PerformClick raises Click only when the button can be
    ''' selected, which requires it to be visible.
    ''' </summary>
    Private Shared Function ShownForm() As frm_offset_calculator
        Dim form As New frm_offset_calculator
        form.Show()
        Return form
    End Function

    Private Shared Function Calculate(ByVal address As String, ByVal offset As String, ByVal button As Button) As String
        ' The form is found from the button, so callers pass only the button, which must belong to
        ' this form type.
        Dim form As frm_offset_calculator = CType(button.FindForm(), frm_offset_calculator)
        form.txt_code_address.Text = address
        form.txt_offset.Text = offset
        button.PerformClick()
        Return form.txt_answer.Text
    End Function

    <Fact>
    Public Sub Start_OpensTheOffsetCalculatorWindow()
        Dim form As Form = New StartProbe().CreateMainForm()
        Assert.IsType(Of frm_offset_calculator)(form)
        Assert.Equal("Offset Calculator", form.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Add_GivesTheEightDigitHexSum()
        Using form As frm_offset_calculator = ShownForm()
            ' Results are eight lowercase hex digits with leading zeros, for example "a" + "10"
            ' gives 0x1A, shown as 0000001a.
            Assert.Equal("80123466", Calculate("80123456", "10", form.btn_add))
            Assert.Equal("0000001a", Calculate("a", "10", form.btn_add))
            Assert.Equal("80000000", Calculate("7FFFFFFF", "1", form.btn_add))
        End Using
    End Sub

    <Fact>
    Public Sub Subtract_GivesTheEightDigitHexDifference()
        Using form As frm_offset_calculator = ShownForm()
            Assert.Equal("80123446", Calculate("80123456", "10", form.btn_sub))
            ' Results wrap modulo 2^32: 0x10 - 0x20 = -0x10, shown as fffffff0.
            Assert.Equal("fffffff0", Calculate("10", "20", form.btn_sub))
            Assert.Equal("7fffffff", Calculate("80000000", "1", form.btn_sub))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBox_LeavesTheAnswerAsItWas()
        Using form As frm_offset_calculator = ShownForm()
            ' Pre-filling the answer lets the test tell "left alone" apart from "cleared".
            form.txt_answer.Text = "12345678"
            For Each button As Button In New Button() {form.btn_add, form.btn_sub}
                Assert.Equal("12345678", Calculate("", "10", button))
                Assert.Equal("12345678", Calculate("80123456", "", button))
            Next
        End Using
    End Sub

    ' Copy copies the box's selection and Paste pastes the clipboard, through the box's own menu.
    Private Shared Sub AssertMenuCopiesAndPastes(ByVal box As TextBox)
        Dim menu As ContextMenuStrip = box.ContextMenuStrip
        box.Text = "80123456"
        box.Select(0, 4)
        ' The menu is used by position, so item 0 must be Copy and item 1 Paste. The Clipboard
        ' calls also require an STA thread.
        menu.Items(0).PerformClick()
        Assert.Equal("8012", Clipboard.GetText())

        Clipboard.SetText("1a2b")
        box.Text = ""
        menu.Items(1).PerformClick()
        Assert.Equal("1a2b", box.Text)
    End Sub

    <Fact>
    Public Sub CodeAddressMenu_CopiesAndPastes()
        Using form As frm_offset_calculator = ShownForm()
            AssertMenuCopiesAndPastes(form.txt_code_address)
        End Using
    End Sub

    <Fact>
    Public Sub OffsetMenu_CopiesAndPastes()
        Using form As frm_offset_calculator = ShownForm()
            AssertMenuCopiesAndPastes(form.txt_offset)
        End Using
    End Sub

    <Fact>
    Public Sub NonHexText_ClearsTheAnswer()
        Using form As frm_offset_calculator = ShownForm()
            For Each button As Button In New Button() {form.btn_add, form.btn_sub}
                ' The answer is reset before each case because the case before it clears it. Here
                ' a leading minus sign counts as non-hex.
                form.txt_answer.Text = "12345678"
                Assert.Equal("", Calculate("zz", "10", button))
                form.txt_answer.Text = "12345678"
                Assert.Equal("", Calculate("80123456", "-10", button))
            Next
        End Using
    End Sub
End Class
