''' <summary>
''' Drives Form1 as the program builds it: Show runs Form1_Load, then the controls are used by name.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Each test builds its own form, so no list selection, message text or box colour carries over
    ''' between tests.
    ''' </summary>
    Private Shared Function Started() As Form1
        Dim form As New Form1
        ' Showing the form is what runs Form1_Load, so without this call the title, material list
        ' and message checked below would not be set up.
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Types the diameter, selects the material by list index, clicks the button and returns
    ''' whatever text lands in Ug_box. Indexes 0, 1 and 2 follow the item order asserted in the
    ''' start-up test.
    ''' </summary>
    Private Shared Function Calculate(form As Form1, diameter As String, material As Integer) As String
        form.Controls("d_box").Text = diameter
        ' CType throws if the named control is missing or not a ComboBox, so a renamed control
        ' fails the test at this step.
        CType(form.Controls("ryuushi_syurui_list"), ComboBox).SelectedIndex = material
        CType(form.Controls("calculate"), Button).PerformClick()
        Return form.Controls("Ug_box").Text
    End Function

    <Fact>
    Public Sub Start_shows_the_trial_edition()
        Using form = Started()
            Assert.Equal("速算 浮遊速度 v.1.0 試用版", form.Text)
            Dim list = CType(form.Controls("ryuushi_syurui_list"), ComboBox)
            Assert.Equal(New Object() {"鉄", "アルミ", "銅"}, list.Items.Cast(Of Object).ToArray())
            Assert.Equal("鉄", list.SelectedItem)
            Dim message = form.Controls("msw").Text
            Assert.Contains("粒子径0～500(μm)の", message)
            Assert.Contains("これは試用版です。", message)
            Dim inquiry = CType(form.Controls("inquiry"), LinkLabel)
            Dim buy = CType(form.Controls("buy"), LinkLabel)
            ' The two link labels must be visible; their link targets are compared exactly below.
            Assert.True(inquiry.Visible And buy.Visible)
            Assert.Equal("http://www.softhouse.example/products_service/softs_feedback.htm?from_vector_user", inquiry.Links(0).LinkData)
            Assert.Equal("http://cart.softhouse.example/shop/?mode=ITEM2&p_id=PR00000000000", buy.Links(0).LinkData)
        End Using
    End Sub

    ' Expected values from calculate_Click's formulas: Stokes for 10 µm (Rg ≈ 0.01), the
    ' intermediate regime for 200 µm (Rg ≈ 100; Stokes would give 9e+00 for iron, 1e+01 for copper).
    <Theory>
    <InlineData("200", 0, "3e+00")>
    <InlineData("10", 0, "2e-02")>
    <InlineData("10", 1, "8e-03")>
    <InlineData("200", 2, "4e+00")>
    Public Sub Settling_velocity_in_trial_format(diameter As String, material As Integer, expected As String)
        Using form = Started()
            Assert.Equal(expected, Calculate(form, diameter, material))
        End Using
    End Sub

    <Theory>
    <InlineData("粒子径を入力", "数字入力のみ有効です。" & vbCrLf)>
    <InlineData("501", "計算可能粒子径を上回りました。" & vbCrLf & "0<= 計算可能粒子径 <=500" & vbCrLf)>
    <InlineData("-1", "計算可能粒子径を下回りました。" & vbCrLf & "0<= 計算可能粒子径 <=500" & vbCrLf)>
    Public Sub Bad_input_is_rejected(diameter As String, message As String)
        Using form = Started()
            ' Rejected input leaves Ug_box empty, and the reason appears in msw, ending with a
            ' line break.
            Assert.Equal("", Calculate(form, diameter, 0))
            Assert.Equal(message, form.Controls("msw").Text)
            Assert.Equal(Color.Red, form.Controls("d_box").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Range_bounds_are_accepted()
        Using form = Started()
            ' 0 and 500 are the inclusive ends of the range named in the error messages, so
            ' neither end is rejected.
            Assert.Equal("0e+00", Calculate(form, "0", 0))
            Assert.Equal("9e+00", Calculate(form, "500", 0))
            ' White after both calls confirms that accepted input does not leave the box red.
            Assert.Equal(Color.White, form.Controls("d_box").BackColor)
        End Using
    End Sub
End Class
