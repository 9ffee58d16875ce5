''' <summary>
''' Estimates quantities for finishing a room from dimensions typed into text boxes: wallpaper rolls
''' and their cost, floor tiles, and wall tiles. Each calculate handler checks all of its inputs
''' with IsNumeric, stops at the first bad one with a message, then converts them with CDec and
''' writes one sentence into its own result label. Each clear handler blanks the inputs and label of
''' one calculator only. The class-level Decimal fields are working values that each handler assigns
''' before reading them, so the handlers can run in any order. Loading fills a help text box, and
''' another button opens an about dialog modally.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Holds the wall perimeter in the wallpaper calculation, but the wall tile calculation reuses
    ''' it for the number of tiles in one row around the room, so its meaning depends on which
    ''' handler ran last.
    ''' </summary>
    Dim Perimetr As Decimal
    Dim RaschDlinaPolotna As Decimal
    Dim KolvPolotn As Decimal
    Dim KolvPolotnVRulone As Decimal
    Dim KolvRulon As Decimal
    'Кафель 
    Dim KolvRyadov As Decimal

    ''' <summary>
    ''' Inputs are checked in the order shown below. IsNumeric and CDec both follow the current
    ''' culture, so the decimal separator the user must type depends on system settings.
    ''' </summary>
    Private Sub btnCalc_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc_1.Click

        'длина комнаты
        If Not IsNumeric(txtLong.Text) Then
            MessageBox.Show("Введите число в поле 'Длина комнаты'")
            Exit Sub
        End If

        'Ширина комнаты
        If Not IsNumeric(txtWidth.Text) Then
            MessageBox.Show("Введите число в поле 'Ширина комнаты'")
            Exit Sub
        End If

        'Высота комнаты
        If Not IsNumeric(txtHeight.Text) Then
            MessageBox.Show("Введите число в поле 'Высота комнаты'")
            Exit Sub
        End If

        'Длина рулона
        If Not IsNumeric(txtLongPaper.Text) Then
            MessageBox.Show("Введите число в поле 'Длина рулона'")
            Exit Sub
        End If

        'Ширина рулона
        If Not IsNumeric(txtWidthPaper.Text) Then
            MessageBox.Show("Введите число в поле 'Ширина рулона'")
            Exit Sub
        End If

        'Шаг орнамента (раппорт)
        If Not IsNumeric(txtRapport.Text) Then
            MessageBox.Show("Введите число в поле 'Шаг орнамента'")
            Exit Sub
        End If

        'Запас на резку
        If Not IsNumeric(txtSource.Text) Then
            MessageBox.Show("Введите число в поле 'Запас на резку'")
            Exit Sub
        End If

        'Цена рулона
        If Not IsNumeric(txtPricePaper.Text) Then
            MessageBox.Show("Введите число в поле 'Цена рулона'")
            Exit Sub
        End If


        ' Two walls of each length and two of each width, so twice the sum: a 4 by 3 room gives
        ' 14.
        Perimetr = (CDec(txtLong.Text) + CDec(txtWidth.Text)) * 2

        ' Each strip must cover the wall height plus the pattern repeat plus the cutting
        ' allowance: 2.7 + 0.32 + 0.22 = 3.24.
        RaschDlinaPolotna = CDec(txtHeight.Text) + CDec(txtRapport.Text) + CDec(txtSource.Text)

        ' Strips needed around the perimeter, with one extra added after rounding. Math.Round on
        ' Decimal rounds halves to the even neighbour, so 2.5 becomes 2. Example: 14 / 0.53 =
        ' 26.42, rounded to 26, plus 1 gives 27. A roll width of zero makes the Decimal division
        ' throw, because only IsNumeric is checked.
        KolvPolotn = Math.Round(Perimetr / CDec(txtWidthPaper.Text)) + 1

        ' Strips cut from one roll, rounded to nearest. If this rounds to 0, for example a roll
        ' shorter than half a strip, the user is told and nothing is computed. Example:
        ' 10.05 / 3.24 = 3.10, so 3.
        KolvPolotnVRulone = Math.Round(CDec(txtLongPaper.Text) / RaschDlinaPolotna)
        If KolvPolotnVRulone = 0 Then
            MessageBox.Show("Рулон короче полотна: проверьте поле 'Длина рулона'")
            Exit Sub
        End If

        ' Rolls are strips divided by strips per roll, rounded to the nearest whole number rather
        ' than up: 27 / 3 = 9, and 28 / 3 = 9.33 also gives 9.
        KolvRulon = Math.Round(KolvPolotn / KolvPolotnVRulone)
        ' The price is the rounded roll count times the roll price, so 9 rolls at 500 give 4500.
        lblPrintRes_1.Text = "Необходимое количество рулонов равно " & KolvRulon & " . На сумму " & (KolvRulon * CDec(txtPricePaper.Text)) & " рублей."

    End Sub

    ''' <summary>
    ''' Resets only the wallpaper inputs and result label. The tile calculators keep their values.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtHeight.Text = ""
        txtLong.Text = ""
        txtLongPaper.Text = ""
        txtPricePaper.Text = ""
        txtRapport.Text = ""
        txtSource.Text = ""
        txtWidth.Text = ""
        txtWidthPaper.Text = ""
        lblPrintRes_1.Text = ""
    End Sub

    'Кафель 

    Private Sub btnClear_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_2.Click
        txtLong_2.Text = ""
        txtWidth_2.Text = ""
        txtLong_Kafel.Text = ""
        txtWidthKafel.Text = ""

        lblPrintRes_2.Text = ""
    End Sub

    ''' <summary>
    ''' Counts floor tiles as floor area divided by the area of one tile, with no allowance for cuts
    ''' or joints.
    ''' </summary>
    Private Sub btnCalc_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc_2.Click

        'Длина комнаты
        If Not IsNumeric(txtLong_2.Text) Then
            MessageBox.Show("Введите число в поле 'Длина комнаты'")
            Exit Sub
        End If

        'Ширина комнаты
        If Not IsNumeric(txtWidth_2.Text) Then
            MessageBox.Show("Введите число в поле 'Ширина комнаты'")
            Exit Sub
        End If

        'Длина кафеля
        If Not IsNumeric(txtLong_Kafel.Text) Then
            MessageBox.Show("Введите число в поле 'Длина кафеля'")
            Exit Sub
        End If

        'Ширина кафеля
        If Not IsNumeric(txtWidthKafel.Text) Then
            MessageBox.Show("Введите число в поле 'Ширина кафеля'")
            Exit Sub
        End If

        ' Example: a 3 by 2 floor with 0.3 by 0.3 tiles gives 6 / 0.09 = 66.67, rounded to 67. A
        ' zero tile side causes division by zero and throws.
        lblPrintRes_2.Text = "Количество: " & Math.Round((CDec(txtLong_2.Text) * CDec(txtWidth_2.Text)) / (CDec(txtLong_Kafel.Text) * CDec(txtWidthKafel.Text))) & " шт."
    End Sub

    
    'Кафель 3

    Private Sub btnClear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear3.Click
        txtLong3.Text = ""
        txtHeigth3.Text = ""
        txtWidth3.Text = ""
        txtLongKafel2.Text = ""
        txtWidthKafel2.Text = ""

        lblPrintRes_3.Text = ""
    End Sub

    ''' <summary>
    ''' Counts wall tiles as tiles per row around the perimeter times the number of rows up the
    ''' wall. Each factor is rounded on its own before they are multiplied.
    ''' </summary>
    Private Sub btnCalc3_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles btnCalc3.Click

        'Длина комнаты
        If Not IsNumeric(txtLong3.Text) Then
            MessageBox.Show("Введите число в поле 'Длина комнаты'")
            Exit Sub
        End If

        'Ширина комнаты
        If Not IsNumeric(txtWidth3.Text) Then
            MessageBox.Show("Введите число в поле 'Ширина комнаты'")
            Exit Sub
        End If

        'Высота стены комнаты
        If Not IsNumeric(txtHeigth3.Text) Then
            MessageBox.Show("Введите число в поле 'Высота стены комнаты'")
            Exit Sub
        End If
        'Длина кафеля
        If Not IsNumeric(txtLongKafel2.Text) Then
            MessageBox.Show("Введите число в поле 'Длина кафеля'")
            Exit Sub
        End If

        'Ширина кафеля
        If Not IsNumeric(txtWidthKafel2.Text) Then
            MessageBox.Show("Введите число в поле 'Ширина кафеля'")
            Exit Sub
        End If

        ' Perimeter divided by tile width gives the tiles in one horizontal row: 14 / 0.25 = 56.
        Perimetr = Math.Round( _
            ((CDec(txtLong3.Text) + CDec(txtWidth3.Text)) * 2) / CDec(txtWidthKafel2.Text))

        ' Rows are wall height divided by tile length, and halves round to the even neighbour: 2.5
        ' / 0.2 = 12.5 becomes 12, while 2.7 / 0.2 = 13.5 becomes 14.
        KolvRyadov = Math.Round(CDec(txtHeigth3.Text) / CDec(txtLongKafel2.Text))

        ' With the numbers above, 56 tiles per row times 12 rows gives 672.
        lblPrintRes_3.Text = "Количество: " _
            & (KolvRyadov * Perimetr) & " шт."

    End Sub

    ''' <summary>
    ''' The help text is built by appending one piece at a time, with vbNewLine ending each line.
    ''' The text box must be multiline for those breaks to show.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtHelp.Text = "Данная программа предназначена для расчета необходимого количества обоев для оклейки стен, количества "
        txtHelp.Text = txtHelp.Text & "напольного и настенного кафеля." & vbNewLine
        txtHelp.Text = txtHelp.Text & "Внимание! Данное програмное обеспечение (ПО) предназначено для примерного расчета количества обоев и кафеля. Так как все помещения отличаются друг от друга, точной формулы для вычисления количества быть не может. Разработчики данного ПО не несут ответсвенности за любые убитки и(или) недополученные прибыли связанные с использованием данного ПО." & vbNewLine
        txtHelp.Text = txtHelp.Text & "1. Расчет количества обоев" & vbNewLine
        txtHelp.Text = txtHelp.Text & "Введите соотвествующие данные в поля ввода и нажмите кнопку 'Расчитать'." & vbNewLine
        txtHelp.Text = txtHelp.Text & "В нашем расчёте не учитываются окна с дверями и был добавлен запас. Для чего сделано именно так:." & vbNewLine
        txtHelp.Text = txtHelp.Text & "• Почему не учитываются окна и двери – нужно обязательно представлять, что обои клеят полотнами и полотно покрывает не площадь, а часть периметра (и площадь, в конечном счёте). При всём при этом у обоев с орнаментом есть ещё и раппорт, который должен совпадать на любом участке стены." & vbNewLine
        txtHelp.Text = txtHelp.Text & "• Зачем нужен запас:" & vbNewLine
        txtHelp.Text = txtHelp.Text & "* Мастера могут испортить несколько полотен, выбирая оптимальный способ оклейки" & vbNewLine
        txtHelp.Text = txtHelp.Text & "* Обои может изрисовать ребёнок, радуясь, как эффектно смотрится на них чёрная кошка" & vbNewLine
        txtHelp.Text = txtHelp.Text & "* На некоторых обоях поставить пятно также легко, как и на одежде" & vbNewLine
        txtHelp.Text = txtHelp.Text & "* Периметр может быть изначально неверным. Проще иметь запас, чем заказывать редкие обои, ожидая их" & vbNewLine
        txtHelp.Text = txtHelp.Text & "больше месяца. Тональность обоев из разных партий может отличаться, не говоря об обоях, печатаемых вручную." & vbNewLine
        txtHelp.Text = txtHelp.Text & "2. Расчет кафельной плитки" & vbNewLine
        txtHelp.Text = txtHelp.Text & "Введите соотвествующие данные в поля ввода и нажмите кнопку 'Расчитать'." & vbNewLine
        txtHelp.Text = txtHelp.Text & "* Внесение поправок на декоративные элементы, если они есть" & vbNewLine
        txtHelp.Text = txtHelp.Text & "Чтобы вычислить длину бордюров, нужно рассчитать периметр помещения в погонных метрах, а затем разделить на ширину выбранного кафеля." & vbNewLine
        txtHelp.Text = txtHelp.Text & "* Подсчет нужного запаса кафельной плитки" & vbNewLine
        txtHelp.Text = txtHelp.Text & "Запас кафеля зависит от способа укладки. При диагональной укладке расход максимален и составляет порядка 10-15% от количества плитки. При прямом способе запас должен быть меньше – около 5%." & vbNewLine

    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        ' ShowDialog holds this handler until the about form closes, and the main form cannot be
        ' used in the meantime.
        frmAbout.ShowDialog()
    End Sub
End Class
