' Each test goes through the window as the program shows it: fill the fields, click, read the result.
Public Class frmMainTests

    ' The main window, shown, with the decimal point that the sizes below are written with.
    Private Shared Function ShowMain() As frmMain
        ' Invariant culture is set before the form exists, so sizes such as "2.5" and "10.05" read
        ' with a period whatever the machine's culture is.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim form As New frmMain
        ' Show raises the form's Load event, which the help-text test relies on.
        form.Show()
        Return form
    End Function

    Private Shared Sub Fill(ByVal fields As Control(), ByVal values As String)
        ' Parts go to fields by position. With fewer parts than fields, the loop throws; extra
        ' parts are ignored.
        Dim parts = values.Split(" "c)
        For i = 0 To fields.Length - 1
            fields(i).Text = parts(i)
        Next
    End Sub

    ' A modal form blocks the click that opens it: this timer finds it among the open forms and
    ' hands it to handle, which must close it.
    Private Shared Function WhenOpen(ByVal typeName As String, ByVal handle As Action(Of Form)) As Timer
        ' A Windows Forms timer ticks on the UI thread's message loop, which a modal dialog keeps
        ' pumping, so it fires while the click that opened the dialog is still blocked.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       ' Only the type's short name is compared, and only the
                                       ' first matching form is handled.
                                       If open.GetType().Name = typeName Then
                                           ' The timer stops before handle runs, so a later tick
                                           ' cannot hand the same form over a second time.
                                           timer.Stop()
                                           handle(open)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' Callers dispose the returned timer with Using once the click has returned.
        Return timer
    End Function

    <Fact>
    Public Sub WallpaperGivesRollsAndTheirCost()
        Using form = ShowMain()
            ' Eight values fill eight fields in order.
            Fill({form.txtLong, form.txtWidth, form.txtHeight, form.txtLongPaper, form.txtWidthPaper, form.txtRapport, form.txtSource, form.txtPricePaper}, "4 3 2.5 10.05 0.53 0.64 0.1 100")
            form.btnCalc_1.PerformClick()
            ' The whole label text must match exactly, including the space before the period.
            Assert.Equal("Необходимое количество рулонов равно 9 . На сумму 900 рублей.", form.lblPrintRes_1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FloorTilesCoverTheFloor()
        Using form = ShowMain()
            ' Switches to the tab that holds these fields, as a user would before filling them.
            form.TabControl1.SelectedTab = form.TabPage2
            Fill({form.txtLong_2, form.txtWidth_2, form.txtLong_Kafel, form.txtWidthKafel}, "4 3 0.3 0.3")
            form.btnCalc_2.PerformClick()
            Assert.Equal("Количество: 133 шт.", form.lblPrintRes_2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WallTilesCoverTheWalls()
        Using form = ShowMain()
            form.TabControl1.SelectedTab = form.TabPage2
            Fill({form.txtLong3, form.txtWidth3, form.txtHeigth3, form.txtLongKafel2, form.txtWidthKafel2}, "4 3 2.5 0.2 0.25")
            form.btnCalc3.PerformClick()
            Assert.Equal("Количество: 672 шт.", form.lblPrintRes_3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachClearButtonEmptiesItsFieldsAndResult()
        Using form = ShowMain()
            ' Each group includes its result label, so clearing is checked on the output too.
            Dim paper As Control() = {form.txtLong, form.txtWidth, form.txtHeight, form.txtLongPaper, form.txtWidthPaper, form.txtRapport, form.txtSource, form.txtPricePaper, form.lblPrintRes_1}
            Dim floor As Control() = {form.txtLong_2, form.txtWidth_2, form.txtLong_Kafel, form.txtWidthKafel, form.lblPrintRes_2}
            Dim wall As Control() = {form.txtLong3, form.txtWidth3, form.txtHeigth3, form.txtLongKafel2, form.txtWidthKafel2, form.lblPrintRes_3}
            For Each field In paper.Concat(floor).Concat(wall)
                ' Every field starts as "1", so any field a button leaves alone still reads "1"
                ' afterwards.
                field.Text = "1"
            Next
            form.btnClear.PerformClick()
            Assert.All(paper, Sub(field) Assert.Equal("", field.Text))
            ' The first clear button must leave the other two groups untouched.
            Assert.All(floor.Concat(wall), Sub(field) Assert.Equal("1", field.Text))
            form.TabControl1.SelectedTab = form.TabPage2
            form.btnClear_2.PerformClick()
            Assert.All(floor, Sub(field) Assert.Equal("", field.Text))
            Assert.All(wall, Sub(field) Assert.Equal("1", field.Text))
            form.btnClear3.PerformClick()
            Assert.All(wall, Sub(field) Assert.Equal("", field.Text))
        End Using
    End Sub

    <Fact>
    Public Sub HelpTextIsFilledWhenTheWindowLoads()
        Using form = ShowMain()
            Assert.StartsWith("Данная программа предназначена для расчета", form.txtHelp.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AFieldThatIsNotANumberIsNamedAndNoResultIsWritten()
        Using form = ShowMain()
            ' txtHeight is left out of the list, so it stays empty, and it is the field the
            ' expected message names.
            Fill({form.txtLong, form.txtWidth, form.txtLongPaper, form.txtWidthPaper, form.txtRapport, form.txtSource, form.txtPricePaper}, "4 3 10.05 0.53 0.64 0.1 100")
            Dim message As String = Nothing
            Using WhenOpen("MessageBoxForm", Sub(box)
                                                 ' The box's text is read from its non-public
                                                 ' instance field by reflection, while the box is
                                                 ' still open.
                                                 message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                                 box.Close()
                                             End Sub)
                ' PerformClick returns only after the handler has closed the box.
                form.btnCalc_1.PerformClick()
            End Using
            Assert.Equal("Введите число в поле 'Высота комнаты'", message)
            ' After the rejected input, the result label is still empty.
            Assert.Equal("", form.lblPrintRes_1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensAsADialogThatOkCloses()
        Using form = ShowMain()
            form.TabControl1.SelectedTab = form.TabPage3
            Dim about As frmAbout = Nothing
            Dim wasModal = False
            Using WhenOpen("frmAbout", Sub(open)
                                           about = CType(open, frmAbout)
                                           ' Modal is read while the dialog is still open, before
                                           ' OK closes it.
                                           wasModal = about.Modal
                                           about.btnOK.PerformClick()
                                       End Sub)
                ' The click blocks until the timer's handler presses OK.
                form.btnAbout.PerformClick()
            End Using
            Assert.True(wasModal)
            ' After OK, the dialog is no longer visible.
            Assert.False(about.Visible)
        End Using
    End Sub
End Class
