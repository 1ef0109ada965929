''' <summary>
''' A form that computes how fast a particle of a chosen material (iron, aluminium or copper) moves
''' through a fluid, given a diameter typed in micrometres. On load, data_input fills per-material
''' tables: name, density, specific weight and sets of temperature polynomials with their ranges and
''' fit quality. The list box is then built from those names. When the user clicks calculate,
''' input_check validates the diameter into the shared field d and sets input_error, and
''' calculate_Click turns d into a velocity and formats it through output_check. The value of
''' demo_state decides the trial-mode text, the link targets and the number of digits shown.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Only the values "vector" and "mysite" switch on trial mode, both here and in output_check;
    ''' any other value gives full precision and adds no links.
    ''' </summary>
    Private demo_state As String = "vector" '無記名ユーザー
    ''' <summary>
    ''' Used as the upper bound when the per-material arrays below are declared, so each array has
    ''' indices 0 to 3. Only rows 0 to 2 are filled and shown in the list.
    ''' </summary>
    Private num_ryuushi_syurui As Integer = 3
    Dim input_error As Boolean = False
    ''' <summary>
    ''' Shared between input_check and calculate_Click. input_check leaves d in metres, and
    ''' calculate_Click overwrites Ug and Rg on each click.
    ''' </summary>
    Dim d, Rg, Ug As Single
    Dim roh(2) As Single
    ''' <summary>
    ''' Fluid density. It is used both to derive kinematic viscosity for the Reynolds number and in
    ''' the larger-particle velocity formula.
    ''' </summary>
    Dim roh_a As Single = 1.112
    Dim nuu As Single = 1.74 * 10 ^ -5
    Dim muu As Single = 1.93 * 10 ^ -5
    ''' <summary>
    ''' Filled in data_input as g times the material density. This is why the field initializer for
    ''' g must already have run.
    ''' </summary>
    Dim gamma_s(2) As Single
    Dim g As Single = 9.8
    ''' <summary>
    ''' Inclusive diameter bounds in micrometres. Index 0 is the lower bound and index 1 the upper
    ''' bound; both are set in data_input.
    ''' </summary>
    Dim d_limit(2) As Single
    Dim refference As String
    Dim i As Integer
    ''' <summary>
    ''' Read by every cal_ function as the polynomial variable, so it must hold the intended
    ''' temperature before any of them is called.
    ''' </summary>
    Dim temp As Single
    Dim Cp, Pr, ramda As Single
    Dim ryuushi_syurui(num_ryuushi_syurui) As String
    ''' <summary>
    ''' Row is the material index, and column k is the coefficient of temp raised to the power k.
    ''' The matching _temp_limit rows hold the fitted range in columns 0 and 1, and _R2 holds the
    ''' fit's R².
    ''' </summary>
    Dim ramda_coeficient(num_ryuushi_syurui, 6) As Single
    Dim ramda_temp_limit(num_ryuushi_syurui, 2) As Single
    Dim ramda_R2(num_ryuushi_syurui) As Single
    Dim roh_coeficient(num_ryuushi_syurui, 6) As Single
    Dim roh_temp_limit(num_ryuushi_syurui, 2) As Single
    Dim roh_R2(num_ryuushi_syurui) As Single
    Dim Cp_coeficient(num_ryuushi_syurui, 6) As Single
    Dim Cp_temp_limit(num_ryuushi_syurui, 2) As Single
    Dim Cp_R2(num_ryuushi_syurui) As Single
    Dim muu_coeficient(num_ryuushi_syurui, 6) As Single
    Dim muu_temp_limit(num_ryuushi_syurui, 2) As Single
    Dim muu_R2(num_ryuushi_syurui) As Single
    Dim nuu_coeficient(num_ryuushi_syurui, 6) As Single
    Dim nuu_temp_limit(num_ryuushi_syurui, 2) As Single
    Dim nuu_R2(num_ryuushi_syurui) As Single
    Dim Pr_coeficient(num_ryuushi_syurui, 6) As Single
    Dim Pr_temp_limit(num_ryuushi_syurui, 2) As Single
    Dim Pr_R2(num_ryuushi_syurui) As Single
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before the list is filled, because the names, densities and diameter limits
        ' only exist after data_input.
        Call data_input()
        unit_ramda.SelectedIndex = 0
        unit_roh.SelectedIndex = 0
        unit_Cp.SelectedIndex = 0
        unit_muu.SelectedIndex = 0
        unit_nuu.SelectedIndex = 0
        ' Runs for indices 0 to 2, which matches the rows data_input fills; the spare slot 3 of
        ' ryuushi_syurui is skipped.
        For i = 0 To num_ryuushi_syurui - 1
            ryuushi_syurui_list.Items.Add(ryuushi_syurui(i))
        Next
        ' Selecting the first material up front means calculate_Click always has a material row to
        ' index.
        ryuushi_syurui_list.SelectedIndex = 0
        msw.Text = "粒子径0～500(μm)の" & vbCrLf & _
          "浮遊速度計算できます。" & vbCrLf
        If demo_state = "vector" Or demo_state = "mysite" Then
            Me.Text = Me.Text + " 試用版"
            msw.AppendText(vbCrLf)
            msw.AppendText("これは試用版です。製品版では、小数点以下3桁まで表示します" & vbCrLf)
            inquiry.Visible = True
            buy.Visible = True
        End If
        ' Each trial variant attaches its own target to the whole label text, so clicking anywhere
        ' on the label opens it.
        Select Case demo_state
            Case "vector"
                inquiry.Links.Add(0, inquiry.Text.Length, "http://www.softhouse.example/products_service/softs_feedback.htm?from_vector_user")
                buy.Links.Add(0, buy.Text.Length, "http://cart.softhouse.example/shop/?mode=ITEM2&p_id=PR00000000000")
            Case "mysite"
                inquiry.Links.Add(0, inquiry.Text.Length, "http://www.softhouse.example/products_service/softs_feedback.htm?from_mysite_user")
                buy.Links.Add(0, buy.Text.Length, "http://www.orderdesk.example/how-to-order/index.html?fuyuusokudo_from_mysite_user")
        End Select
    End Sub
    Private Sub inquiry_LinkClicked(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
        Handles inquiry.LinkClicked
        ' Opens whatever LinkData was attached in Form1_Load, using the shell's default handler
        ' for that target.
        System.Diagnostics.Process.Start(e.Link.LinkData)
    End Sub
    Private Sub buy_LinkClicked(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
        Handles buy.LinkClicked
        System.Diagnostics.Process.Start(e.Link.LinkData)
    End Sub
    ''' <summary>
    ''' Sets how many digits the result shows. For example, 1.702 becomes "2e+00" in trial mode and
    ''' "1.702e+00" otherwise.
    ''' </summary>
    Private Function output_check(ByVal output As Single) As String
        If demo_state = "vector" Or demo_state = "mysite" Then
            Return Format(output, "0e+00")
        Else
            Return Format(output, "0.000e+00")
        End If
    End Function
    ''' <summary>
    ''' Evaluates the material's degree-6 polynomial in the shared temp, term by term. When column 6
    ''' is zero, as for iron and copper, the polynomial is effectively quintic. The other cal_
    ''' functions below follow the same pattern on their own tables.
    ''' </summary>
    Private Function cal_ramda(ByVal i As Integer) As Single
        Return ramda_coeficient(i, 0) + ramda_coeficient(i, 1) * temp _
        + ramda_coeficient(i, 2) * temp ^ 2 + ramda_coeficient(i, 3) * temp ^ 3 _
        + ramda_coeficient(i, 4) * temp ^ 4 + ramda_coeficient(i, 5) * temp ^ 5 _
        + ramda_coeficient(i, 6) * temp ^ 6
    End Function
    Private Function cal_roh(ByVal i As Integer) As Single
        Return roh_coeficient(i, 0) + roh_coeficient(i, 1) * temp _
        + roh_coeficient(i, 2) * temp ^ 2 + roh_coeficient(i, 3) * temp ^ 3 _
        + roh_coeficient(i, 4) * temp ^ 4 + roh_coeficient(i, 5) * temp ^ 5 _
        + roh_coeficient(i, 6) * temp ^ 6
    End Function
    Private Function cal_Cp(ByVal i As Integer) As Single
        Return Cp_coeficient(i, 0) + Cp_coeficient(i, 1) * temp _
        + Cp_coeficient(i, 2) * temp ^ 2 + Cp_coeficient(i, 3) * temp ^ 3 _
        + Cp_coeficient(i, 4) * temp ^ 4 + Cp_coeficient(i, 5) * temp ^ 5 _
        + Cp_coeficient(i, 6) * temp ^ 6
    End Function
    Private Function cal_muu(ByVal i As Integer) As Single
        Return muu_coeficient(i, 0) + muu_coeficient(i, 1) * temp _
        + muu_coeficient(i, 2) * temp ^ 2 + muu_coeficient(i, 3) * temp ^ 3 _
        + muu_coeficient(i, 4) * temp ^ 4 + muu_coeficient(i, 5) * temp ^ 5 _
        + muu_coeficient(i, 6) * temp ^ 6
    End Function
    Private Function cal_nuu(ByVal i As Integer) As Single
        Return nuu_coeficient(i, 0) + nuu_coeficient(i, 1) * temp _
        + nuu_coeficient(i, 2) * temp ^ 2 + nuu_coeficient(i, 3) * temp ^ 3 _
        + nuu_coeficient(i, 4) * temp ^ 4 + nuu_coeficient(i, 5) * temp ^ 5 _
        + nuu_coeficient(i, 6) * temp ^ 6
    End Function
    Private Function cal_Pr(ByVal i As Integer) As Single
        Return Pr_coeficient(i, 0) + Pr_coeficient(i, 1) * temp _
        + Pr_coeficient(i, 2) * temp ^ 2 + Pr_coeficient(i, 3) * temp ^ 3 _
        + Pr_coeficient(i, 4) * temp ^ 4 + Pr_coeficient(i, 5) * temp ^ 5 _
        + Pr_coeficient(i, 6) * temp ^ 6
    End Function
    ''' <summary>
    ''' Converts kelvin to degrees Celsius, for example 300 becomes 26.85; degree_kelvin is its
    ''' exact inverse. The stored temperature limits start at 273.15, which is degree_kelvin(0).
    ''' </summary>
    Private Function kelvin_degree(ByVal temp As Single) As Single
        Return temp - 273.15
    End Function
    Private Function degree_kelvin(ByVal temp As Single) As Single
        Return temp + 273.15
    End Function
    Private Sub input_check()
        ' Resets the flag, the message box, the old result and the highlight first, so a failed
        ' check never leaves a stale velocity on screen.
        input_error = False
        msw.Clear()
        Ug_box.Clear()
        d_box.BackColor = Color.White
        Try
            ' Implicit string-to-Single conversion. Text that is not a number, including an empty
            ' box, throws here, and the sub then stops before any range check.
            d = d_box.Text
        Catch ex As Exception
            input_error = True
            d_box.BackColor = Color.Red
            msw.Text = "数字入力のみ有効です。" & vbCrLf
            Exit Sub
        End Try
        ' Bounds are inclusive. A diameter of 0 or 500 passes, while 500.1 or -1 is rejected with
        ' the allowed range shown. Execution still continues to the scaling line, but
        ' calculate_Click stops on input_error.
        Select Case d
            Case Is > d_limit(1)
                input_error = True
                d_box.BackColor = Color.Red
                msw.Text = "計算可能粒子径を上回りました。" & vbCrLf
                msw.AppendText(d_limit(0) & "<= 計算可能粒子径" & " <=" & d_limit(1) & vbCrLf)
            Case Is < d_limit(0)
                input_error = True
                d_box.BackColor = Color.Red
                msw.Text = "計算可能粒子径を下回りました。" & vbCrLf
                msw.AppendText(d_limit(0) & "<= 計算可能粒子径" & " <=" & d_limit(1) & vbCrLf)
        End Select
        ' Converts micrometres to metres; for example, 10 becomes 1e-5.
        d = d * 10 ^ -6
    End Sub
    Private Sub calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calculate.Click
        Call input_check()
        If input_error = True Then
            Exit Sub
        End If
        ' Initial Stokes-form estimate, using the selected material's specific weight over 18
        ' times the viscosity. For iron at 10 µm this gives 77165.2 × 1e-10 / 3.474e-4 ≈ 0.0222
        ' m/s.
        Ug = gamma_s(ryuushi_syurui_list.SelectedIndex) * d ^ 2 / (18 * muu)
        ' Reynolds number, using muu/roh_a ≈ 1.736e-5 as kinematic viscosity. For the 10 µm iron
        ' case, Rg ≈ 0.0128, so the Stokes value is kept.
        Rg = d * Ug / (muu / roh_a)
        ' Above this Reynolds number the velocity is recomputed with a formula linear in d. For
        ' iron at 100 µm, the Stokes value is 2.22 m/s and Rg ≈ 12.8. The cube root of 1.707 ×
        ' 4.66e-8 × 6.198e7 ≈ 4.93 then gives Ug ≈ 1.70 m/s.
        If Rg > 5.76 Then
            Ug = ((2 * g / 15) ^ 2 * (d ^ 3 / (muu * roh_a)) * (roh(ryuushi_syurui_list.SelectedIndex) - roh_a) ^ 2) ^ (1 / 3)
        End If
        Ug_box.Text = output_check(Ug)
    End Sub
    Private Sub ryuushi_syurui_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ryuushi_syurui_list.SelectedIndexChanged
    End Sub
    Private Sub data_input()
        ' Diameter range in micrometres, checked inclusively by input_check before the value is
        ' scaled to metres.
        d_limit(0) = 0
        d_limit(1) = 500
        'Fe S45C                    :0
        ryuushi_syurui(0) = "鉄"
        roh(0) = 7874
        ' Specific weight, for example 9.8 × 7874 = 77165.2 for iron. It is the numerator of the
        ' velocity formula in calculate_Click.
        gamma_s(0) = g * roh(0)
        ' Fitted temperature range for this property; the lower limit, 273.15, is
        ' degree_kelvin(0). The other _temp_limit pairs follow the same layout.
        ramda_temp_limit(0, 0) = 273.15
        ramda_temp_limit(0, 1) = 420
        ramda_R2(0) = 1
        ' Coefficients run from the constant term at column 0 to the temp^6 term at column 6, in
        ' the order cal_ramda sums them.
        ramda_coeficient(0, 0) = -2.1747305
        ramda_coeficient(0, 1) = 2.4353443 * 10 ^ -2
        ramda_coeficient(0, 2) = -8.354461 * 10 ^ -5
        ramda_coeficient(0, 3) = 1.432603 * 10 ^ -7
        ramda_coeficient(0, 4) = -1.1498719 * 10 ^ -10
        ramda_coeficient(0, 5) = 2.5383348 * 10 ^ -14
        ' A zero top coefficient makes iron's fits fifth-order.
        ramda_coeficient(0, 6) = 0
        roh_temp_limit(0, 0) = 273.15
        roh_temp_limit(0, 1) = 420
        roh_R2(0) = 1
        roh_coeficient(0, 0) = -3032.9055
        roh_coeficient(0, 1) = 53.305576
        roh_coeficient(0, 2) = -2.8104773 * 10 ^ -1
        roh_coeficient(0, 3) = 7.452848 * 10 ^ -4
        roh_coeficient(0, 4) = -9.99811 * 10 ^ -7
        roh_coeficient(0, 5) = 5.383337 * 10 ^ -10
        roh_coeficient(0, 6) = 0
        Cp_temp_limit(0, 0) = 273.15
        Cp_temp_limit(0, 1) = 420
        Cp_R2(0) = 1.0000004
        Cp_coeficient(0, 0) = 100551.23
        Cp_coeficient(0, 1) = -1367.7251
        Cp_coeficient(0, 2) = 7.743833
        Cp_coeficient(0, 3) = -2.185637 * 10 ^ -2
        Cp_coeficient(0, 4) = 3.0728424 * 10 ^ -5
        Cp_coeficient(0, 5) = -1.7192997 * 10 ^ -8
        Cp_coeficient(0, 6) = 0
        muu_temp_limit(0, 0) = 273.15
        muu_temp_limit(0, 1) = 420
        muu_R2(0) = 1
        muu_coeficient(0, 0) = 1.0048453
        muu_coeficient(0, 1) = -1.3933931 * 10 ^ -2
        muu_coeficient(0, 2) = 7.748647 * 10 ^ -5
        muu_coeficient(0, 3) = -2.1565387 * 10 ^ -7
        muu_coeficient(0, 4) = 3.000712 * 10 ^ -10
        muu_coeficient(0, 5) = -1.6687874 * 10 ^ -13
        muu_coeficient(0, 6) = 0
        nuu_temp_limit(0, 0) = 273.15
        nuu_temp_limit(0, 1) = 420
        nuu_R2(0) = 1
        nuu_coeficient(0, 0) = 1.0157464 * 10 ^ -3
        nuu_coeficient(0, 1) = -1.4092178 * 10 ^ -5
        nuu_coeficient(0, 2) = 7.839831 * 10 ^ -8
        nuu_coeficient(0, 3) = -2.1826388 * 10 ^ -10
        nuu_coeficient(0, 4) = 3.0378684 * 10 ^ -13
        nuu_coeficient(0, 5) = -1.6898452 * 10 ^ -16
        nuu_coeficient(0, 6) = 0
        Pr_temp_limit(0, 0) = 273.15
        Pr_temp_limit(0, 1) = 420
        Pr_R2(0) = 1
        Pr_coeficient(0, 0) = 9183.788
        Pr_coeficient(0, 1) = -127.92754
        Pr_coeficient(0, 2) = 0.71393496
        Pr_coeficient(0, 3) = -1.9927635 * 10 ^ -3
        Pr_coeficient(0, 4) = 2.7796382 * 10 ^ -6
        Pr_coeficient(0, 5) = -1.5490864 * 10 ^ -9
        Pr_coeficient(0, 6) = 0
        'Al A6000                   :1
        ryuushi_syurui(1) = "アルミ"
        roh(1) = 2688
        gamma_s(1) = g * roh(1)
        ramda_temp_limit(1, 0) = 273.15
        ' Aluminium's fits cover only up to 90 °C, which is 363.15 in the same scale as the lower
        ' limit.
        ramda_temp_limit(1, 1) = 90 + 273.15
        ramda_R2(1) = 1.0000004
        ramda_coeficient(1, 0) = -78.16355
        ramda_coeficient(1, 1) = 1.4497868
        ramda_coeficient(1, 2) = -1.1207517 * 10 ^ -2
        ramda_coeficient(1, 3) = 4.6374596 * 10 ^ -5
        ramda_coeficient(1, 4) = -1.0804341 * 10 ^ -7
        ramda_coeficient(1, 5) = 1.3422917 * 10 ^ -10
        ' Unlike iron and copper, aluminium uses all seven coefficients, so its fits are full
        ' sixth-order.
        ramda_coeficient(1, 6) = -6.9444443 * 10 ^ -14
        roh_temp_limit(1, 0) = 273.15
        roh_temp_limit(1, 1) = 90 + 273.15
        roh_R2(1) = 0.9998222
        roh_coeficient(1, 0) = 63503.47
        roh_coeficient(1, 1) = -1226.5349
        roh_coeficient(1, 2) = 9.920535
        roh_coeficient(1, 3) = -4.2390592 * 10 ^ -2
        roh_coeficient(1, 4) = 1.010546 * 10 ^ -4
        roh_coeficient(1, 5) = -1.2756668 * 10 ^ -7
        roh_coeficient(1, 6) = 6.666189 * 10 ^ -11
        Cp_temp_limit(1, 0) = 273.15
        Cp_temp_limit(1, 1) = 90 + 273.15
        Cp_R2(1) = 0.9997558
        Cp_coeficient(1, 0) = 763015.8
        Cp_coeficient(1, 1) = -13441.812
        Cp_coeficient(1, 2) = 99.0306
        Cp_coeficient(1, 3) = -3.8828558 * 10 ^ -1
        Cp_coeficient(1, 4) = 8.542765 * 10 ^ -4
        Cp_coeficient(1, 5) = -9.997324 * 10 ^ -7
        Cp_coeficient(1, 6) = 4.861111 * 10 ^ -10
        muu_temp_limit(1, 0) = 273.15
        muu_temp_limit(1, 1) = 90 + 273.15
        muu_R2(1) = 0.99999946
        muu_coeficient(1, 0) = 9.012661
        muu_coeficient(1, 1) = -1.6230637 * 10 ^ -1
        muu_coeficient(1, 2) = 1.22038 * 10 ^ -3
        muu_coeficient(1, 3) = -4.9006194 * 10 ^ -6
        muu_coeficient(1, 4) = 1.1079705 * 10 ^ -8
        muu_coeficient(1, 5) = -1.3367691 * 10 ^ -11
        muu_coeficient(1, 6) = 6.722222 * 10 ^ -15
        nuu_temp_limit(1, 0) = 273.15
        nuu_temp_limit(1, 1) = 90 + 273.15
        nuu_R2(1) = 0.99999976
        nuu_coeficient(1, 0) = 8.991652 * 10 ^ -3
        nuu_coeficient(1, 1) = -1.617459 * 10 ^ -4
        nuu_coeficient(1, 2) = 1.2147592 * 10 ^ -6
        nuu_coeficient(1, 3) = -4.8723137 * 10 ^ -9
        nuu_coeficient(1, 4) = 1.1002669 * 10 ^ -11
        nuu_coeficient(1, 5) = -1.3259026 * 10 ^ -14
        nuu_coeficient(1, 6) = 6.659722 * 10 ^ -18
        Pr_temp_limit(1, 0) = 273.15
        Pr_temp_limit(1, 1) = 90 + 273.15
        Pr_R2(1) = 0.99999946
        Pr_coeficient(1, 0) = 88347.43
        Pr_coeficient(1, 1) = -1595.2191
        Pr_coeficient(1, 2) = 1.2020296 * 10
        Pr_coeficient(1, 3) = -4.8356555 * 10 ^ -2
        Pr_coeficient(1, 4) = 1.0949652 * 10 ^ -4
        Pr_coeficient(1, 5) = -1.3228257 * 10 ^ -7
        Pr_coeficient(1, 6) = 6.659722 * 10 ^ -11
        'Copper C11000             :2
        ryuushi_syurui(2) = "銅"
        ' Copper's density. It also feeds roh(2) - roh_a in the larger-particle formula.
        roh(2) = 8880
        gamma_s(2) = g * roh(2)
        ramda_temp_limit(2, 0) = 273.15
        ' This upper limit differs from copper's other properties, which stop at 420.
        ramda_temp_limit(2, 1) = 600
        ramda_R2(2) = 1
        ramda_coeficient(2, 0) = -3.6362357 * 10 ^ -2
        ramda_coeficient(2, 1) = 5.2815786 * 10 ^ -4
        ramda_coeficient(2, 2) = -2.001425 * 10 ^ -6
        ramda_coeficient(2, 3) = 4.3550066 * 10 ^ -9
        ramda_coeficient(2, 4) = -4.73581 * 10 ^ -12
        ramda_coeficient(2, 5) = 2.0403825 * 10 ^ -15
        ramda_coeficient(2, 6) = 0
        roh_temp_limit(2, 0) = 273.15
        roh_temp_limit(2, 1) = 420
        roh_R2(2) = 1
        roh_coeficient(2, 0) = 5.608398
        roh_coeficient(2, 1) = -3.698118 * 10 ^ -2
        roh_coeficient(2, 2) = 1.2789758 * 10 ^ -4
        roh_coeficient(2, 3) = -2.4479007 * 10 ^ -7
        roh_coeficient(2, 4) = 2.4584162 * 10 ^ -10
        roh_coeficient(2, 5) = -1.0119831 * 10 ^ -13
        roh_coeficient(2, 6) = 0
        Cp_temp_limit(2, 0) = 273.15
        Cp_temp_limit(2, 1) = 420
        Cp_R2(2) = 0.99999994
        Cp_coeficient(2, 0) = 1279.7968
        Cp_coeficient(2, 1) = -3.106183
        Cp_coeficient(2, 2) = 1.3862285 * 10 ^ -2
        Cp_coeficient(2, 3) = -3.102904 * 10 ^ -5
        Cp_coeficient(2, 4) = 3.5708418 * 10 ^ -8
        Cp_coeficient(2, 5) = -1.6461518 * 10 ^ -11
        Cp_coeficient(2, 6) = 0
        muu_temp_limit(2, 0) = 273.15
        muu_temp_limit(2, 1) = 420
        muu_R2(2) = 1
        muu_coeficient(2, 0) = 7.725548 * 10 ^ -5
        muu_coeficient(2, 1) = -9.460096 * 10 ^ -7
        muu_coeficient(2, 2) = 5.2248375 * 10 ^ -9
        muu_coeficient(2, 3) = -1.3266065 * 10 ^ -11
        muu_coeficient(2, 4) = 1.6312086 * 10 ^ -14
        muu_coeficient(2, 5) = -7.823914 * 10 ^ -18
        muu_coeficient(2, 6) = 0
        nuu_temp_limit(2, 0) = 273.15
        nuu_temp_limit(2, 1) = 420
        nuu_R2(2) = 1
        nuu_coeficient(2, 0) = 7.6234326 * 10 ^ -5
        nuu_coeficient(2, 1) = -1.0030193 * 10 ^ -6
        nuu_coeficient(2, 2) = 5.3671805 * 10 ^ -9
        nuu_coeficient(2, 3) = -1.3033985 * 10 ^ -11
        nuu_coeficient(2, 4) = 1.5778015 * 10 ^ -14
        nuu_coeficient(2, 5) = -7.497866 * 10 ^ -18
        nuu_coeficient(2, 6) = 0
        Pr_temp_limit(2, 0) = 273.15
        Pr_temp_limit(2, 1) = 420
        Pr_R2(2) = 0.9999935
        Pr_coeficient(2, 0) = 4.852438
        Pr_coeficient(2, 1) = -5.2691717 * 10 ^ -2
        Pr_coeficient(2, 2) = 2.6396575 * 10 ^ -4
        Pr_coeficient(2, 3) = -6.4891515 * 10 ^ -7
        Pr_coeficient(2, 4) = 7.819968 * 10 ^ -10
        Pr_coeficient(2, 5) = -3.6954866 * 10 ^ -13
        Pr_coeficient(2, 6) = 0
    End Sub
End Class
