''' <summary>
''' Calculates component values for an LED driver on a form with three independent panels: dimming
''' delay from Cset and Rset, the Cset needed for a PWM frequency, and sense voltage and LED current
''' from Rset and Rsns. Each panel has a radio pair that chooses between using an Rset resistor and
''' leaving Rset open. Each pair's CheckedChanged handler shows or hides that panel's Rset inputs.
''' Each button handler validates the text boxes, scales the entered units to base units, and writes
''' the results back to read-only-style text boxes.
''' </summary>
Public Class Main

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting these to True raises the CheckedChanged handlers, so the Rset inputs start
        ' visible.
        RadioButton_tDIM_Use_Rset.Checked = True
        RadioButton_PWM_Use_Rset.Checked = True
        RadioButton_Rset_Use_Rset.Checked = True
        ' Preselects the first part so Button_Rset_Click finds a matching Kset.
        ComboBox_ItemSelect.Text = "R1580N001A"
    End Sub

    Private Sub Button_tDIM_Click(sender As Object, e As EventArgs) Handles Button_tDIM.Click
        Dim Cset_float As Single
        Dim Rset_float As Single
        Dim tDIMDLY_Min As Single
        Dim tDIMDLY_Max As Single

        ' Cset is entered in µF and Rset in kΩ. The fixed 300000 Ω acts in parallel with Rset.
        ' Example: Cset 0.1 and Rset 300 give 150000 Ω, so Min = 2.5·1e-7·150000·1000 = 37.5 and
        ' Max = 52.5.
        If RadioButton_tDIM_Use_Rset.Checked Then
            If (TextBox_tDIMDLY_Cset.Text = "") Then MsgBox("Cset cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_tDIMDLY_Cset.Text)) Then MsgBox("Cset text must be numeric") : Exit Sub
            If (Val(TextBox_tDIMDLY_Cset.Text) < 0.01) Then MsgBox("Cset must be higher than 0.01uF") : Exit Sub

            If (TextBox_tDIMDLY_Rset.Text = "") Then MsgBox("Rset cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_tDIMDLY_Rset.Text)) Then MsgBox("Rset text must be numeric") : Exit Sub
            ' This check only warns and does not exit, so a small Rset is still calculated.
            If (Val(TextBox_tDIMDLY_Rset.Text) < 100) Then MsgBox("We recommend that Rset should be higher than 100KΩ")

            Cset_float = Val(TextBox_tDIMDLY_Cset.Text) * 0.000001
            Rset_float = Val(TextBox_tDIMDLY_Rset.Text) * 1000

            tDIMDLY_Min = (2.5 * Cset_float * Rset_float * 300000 / (Rset_float + 300000)) * 1000
            tDIMDLY_Max = (3.5 * Cset_float * Rset_float * 300000 / (Rset_float + 300000)) * 1000

            TextBox_tDIMDLY_Low.Text = tDIMDLY_Min
            TextBox_tDIMDLY_High.Text = tDIMDLY_Max
        End If
        ' With Rset open, only the 300000 Ω term remains. Example: Cset 0.1 gives Min 75 and Max
        ' 105.
        If RadioButton_tDIM_Rset_Open.Checked Then
            If (TextBox_tDIMDLY_Cset.Text = "") Then MsgBox("Cset cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_tDIMDLY_Cset.Text)) Then MsgBox("Cset text must be numeric") : Exit Sub
            If (Val(TextBox_tDIMDLY_Cset.Text) < 0.01) Then MsgBox("Cset must be higher than 0.01uF") : Exit Sub

            Cset_float = Val(TextBox_tDIMDLY_Cset.Text) * 0.000001

            tDIMDLY_Min = 2.5 * Cset_float * 300000 * 1000
            tDIMDLY_Max = 3.5 * Cset_float * 300000 * 1000

            TextBox_tDIMDLY_Low.Text = tDIMDLY_Min
            TextBox_tDIMDLY_High.Text = tDIMDLY_Max
        End If
    End Sub

    ''' <summary>
    ''' Only RadioButton_tDIM_Use_Rset is wired here. Because a radio pair toggles together, this
    ''' handler also fires when the other button becomes checked, so both states are covered.
    ''' </summary>
    Private Sub RadioButton_tDIM_Use_Rset_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_tDIM_Use_Rset.CheckedChanged
        If RadioButton_tDIM_Use_Rset.Checked Then
            Label2.Visible = True
            Label5.Visible = True
            TextBox_tDIMDLY_Rset.Visible = True
        End If
        If RadioButton_tDIM_Rset_Open.Checked Then
            Label2.Visible = False
            Label5.Visible = False
            TextBox_tDIMDLY_Rset.Visible = False
        End If
    End Sub

    Private Sub Button_PWM_Click(sender As Object, e As EventArgs) Handles Button_PWM.Click
        Dim PWM_Rset_float As Single
        Dim PWM_Freq_float As Single
        Dim PWM_Cset_string As String

        ' The frequency is entered in kHz and accepted from 0.5 to 100. Example: 10 kHz with Rset
        ' 300 kΩ gives Cset = 30/10000·600000/(300000·300000) = 2e-8 F, shown as 0.02 µF.
        If RadioButton_PWM_Use_Rset.Checked Then
            If (TextBox_PWM_Frequency.Text = "") Then MsgBox("Frequency cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_PWM_Frequency.Text)) Then MsgBox("Frequency text must be numeric") : Exit Sub
            If (Val(TextBox_PWM_Frequency.Text) > 100) Then MsgBox("Frequency must be lower than 100KHz") : Exit Sub
            If (Val(TextBox_PWM_Frequency.Text) < 0.5) Then MsgBox("Frequency must be higher than 500Hz") : Exit Sub

            If (TextBox_PWM_Rset.Text = "") Then MsgBox("Rset cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_PWM_Rset.Text)) Then MsgBox("Rset text must be numeric") : Exit Sub
            If (Val(TextBox_PWM_Rset.Text) < 100) Then MsgBox("We recommend that Rset should be higher than 100KΩ")

            PWM_Rset_float = Val(TextBox_PWM_Rset.Text) * 1000
            PWM_Freq_float = Val(TextBox_PWM_Frequency.Text) * 1000

            ' The result is stored in a String variable and converted back implicitly for the
            ' comparison and the µF scaling below.
            PWM_Cset_string = (30 / PWM_Freq_float * (PWM_Rset_float + 300000)) / (PWM_Rset_float * 300000)

            ' A result below 1e-8 F only warns. The computed value is still shown.
            If (PWM_Cset_string < 0.00000001) Then MsgBox("The calculation is less than 0.01uF" & vbCrLf & "Please use at least 0.01uF")
            TextBox_PWM_Cset.Text = PWM_Cset_string * 1000000
        End If
        If RadioButton_PWM_Rset_Open.Checked Then
            If (TextBox_PWM_Frequency.Text = "") Then MsgBox("Frequency cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_PWM_Frequency.Text)) Then MsgBox("Frequency text must be numeric") : Exit Sub
            If (Val(TextBox_PWM_Frequency.Text) > 100) Then MsgBox("Frequency must be lower than 100KHz") : Exit Sub
            If (Val(TextBox_PWM_Frequency.Text) < 0.5) Then MsgBox("Frequency must be higher than 500Hz") : Exit Sub

            PWM_Freq_float = Val(TextBox_PWM_Frequency.Text) * 1000

            ' With Rset open, Cset = 30/f/300000. Example: 10 kHz gives 1e-8 F, shown as 0.01 µF.
            PWM_Cset_string = (30 / PWM_Freq_float) / 300000
            TextBox_PWM_Cset.Text = PWM_Cset_string * 1000000

            If (PWM_Cset_string < 0.00000001) Then MsgBox("The calculation is less than 0.01uF" & vbCrLf & "Please use at least 0.01uF")
        End If
    End Sub

    ''' <summary>
    ''' This uses the same single-handler pattern as the tDIM pair. The open state hides the Rset
    ''' label and text box.
    ''' </summary>
    Private Sub RadioButton_PWM_Use_Rset_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_PWM_Use_Rset.CheckedChanged
        If RadioButton_PWM_Rset_Open.Checked Then
            Label8.Visible = False
            Label10.Visible = False
            TextBox_PWM_Rset.Visible = False
        End If
        If RadioButton_PWM_Use_Rset.Checked Then
            Label8.Visible = True
            Label10.Visible = True
            TextBox_PWM_Rset.Visible = True
        End If
    End Sub

    Private Sub Button_Rset_Click(sender As Object, e As EventArgs) Handles Button_Rset.Click
        Dim Kset_float As Single
        Dim Source_V_float As Single
        Dim LED_Current As Single

        ' Kset depends on the selected part. For text matching no case, Kset keeps its default of
        ' 0.
        Select Case ComboBox_ItemSelect.Text
            Case "R1580N001A"
                Kset_float = 0.4
            Case "R1580N002A"
                Kset_float = 0.8
            Case "R1580N003A"
                Kset_float = 0.4
        End Select

        ' Source voltage = Kset·R/(300000+R) with R in Ω. Example: Kset 0.4 and Rset 300 kΩ give
        ' 0.2 V. With Rsns 1, LED_Current = 0.2/1·1000 = 200.
        If RadioButton_Rset_Use_Rset.Checked Then
            If (TextBox_Rset_Rsns.Text = "") Then MsgBox("Rsns cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_Rset_Rsns.Text)) Then MsgBox("Rsns must be numeric") : Exit Sub

            If (TextBox_Rset_Rset.Text = "") Then MsgBox("Rset cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_Rset_Rset.Text)) Then MsgBox("Rset must be numeric") : Exit Sub
            If (Val(TextBox_Rset_Rset.Text) < 100) Then MsgBox("We recommend that Rset should be higher than 100KΩ")

            Source_V_float = Kset_float * Val(TextBox_Rset_Rset.Text) * 1000 / (300000 + Val(TextBox_Rset_Rset.Text) * 1000)
            LED_Current = (Source_V_float / Val(TextBox_Rset_Rsns.Text) * 1000)
            TextBox_Source_V.Text = Source_V_float
            TextBox_LED_Current.Text = LED_Current
        End If
        ' With Rset open, the full Kset is used as the source voltage, and no Rset input is read.
        If RadioButton_Rset_Rset_Open.Checked Then
            If (TextBox_Rset_Rsns.Text = "") Then MsgBox("Rsns cannot be empty") : Exit Sub
            If (Not IsNumeric(TextBox_Rset_Rsns.Text)) Then MsgBox("Rsns text must be numeric") : Exit Sub

            Source_V_float = Kset_float
            LED_Current = (Source_V_float / Val(TextBox_Rset_Rsns.Text) * 1000)
            TextBox_Source_V.Text = Source_V_float
            TextBox_LED_Current.Text = LED_Current
        End If
    End Sub

    ''' <summary>
    ''' This pair uses the same single-handler pattern as the other two radio pairs.
    ''' </summary>
    Private Sub RadioButton_Rset_Use_Rset_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_Rset_Use_Rset.CheckedChanged
        If RadioButton_Rset_Rset_Open.Checked Then
            Label13.Visible = False
            Label20.Visible = False
            TextBox_Rset_Rset.Visible = False
        End If
        If RadioButton_Rset_Use_Rset.Checked Then
            Label13.Visible = True
            Label20.Visible = True
            TextBox_Rset_Rset.Visible = True
        End If
    End Sub
End Class
