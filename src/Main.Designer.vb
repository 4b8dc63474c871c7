<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox_LED_Current = New System.Windows.Forms.TextBox()
        Me.TextBox_Source_V = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button_Rset = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_Rset_Rset_Open = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Rset_Use_Rset = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_Rset_Rsns = New System.Windows.Forms.TextBox()
        Me.TextBox_Rset_Rset = New System.Windows.Forms.TextBox()
        Me.ComboBox_ItemSelect = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox_PWM_Cset = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_PWM_Rset_Open = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PWM_Use_Rset = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_PWM_Rset = New System.Windows.Forms.TextBox()
        Me.TextBox_PWM_Frequency = New System.Windows.Forms.TextBox()
        Me.Button_PWM = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_tDIM_Rset_Open = New System.Windows.Forms.RadioButton()
        Me.RadioButton_tDIM_Use_Rset = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_tDIMDLY_High = New System.Windows.Forms.TextBox()
        Me.TextBox_tDIMDLY_Low = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_tDIMDLY_Rset = New System.Windows.Forms.TextBox()
        Me.TextBox_tDIMDLY_Cset = New System.Windows.Forms.TextBox()
        Me.Button_tDIM = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(2, 1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(429, 435)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.Button_Rset)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.TextBox_Rset_Rsns)
        Me.TabPage3.Controls.Add(Me.TextBox_Rset_Rset)
        Me.TabPage3.Controls.Add(Me.ComboBox_ItemSelect)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(421, 406)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Rset"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.TextBox_LED_Current)
        Me.GroupBox6.Controls.Add(Me.TextBox_Source_V)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Location = New System.Drawing.Point(24, 246)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(375, 104)
        Me.GroupBox6.TabIndex = 34
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Result"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(220, 66)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 15)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "mA"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(220, 34)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 15)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "V"
        '
        'TextBox_LED_Current
        '
        Me.TextBox_LED_Current.Location = New System.Drawing.Point(164, 63)
        Me.TextBox_LED_Current.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_LED_Current.Name = "TextBox_LED_Current"
        Me.TextBox_LED_Current.ReadOnly = True
        Me.TextBox_LED_Current.Size = New System.Drawing.Size(53, 25)
        Me.TextBox_LED_Current.TabIndex = 6
        '
        'TextBox_Source_V
        '
        Me.TextBox_Source_V.Location = New System.Drawing.Point(164, 31)
        Me.TextBox_Source_V.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Source_V.Name = "TextBox_Source_V"
        Me.TextBox_Source_V.ReadOnly = True
        Me.TextBox_Source_V.Size = New System.Drawing.Size(53, 25)
        Me.TextBox_Source_V.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(21, 34)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 15)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Source Pin Voltage is"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(21, 66)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 15)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "LED Current will be"
        '
        'Button_Rset
        '
        Me.Button_Rset.Location = New System.Drawing.Point(304, 182)
        Me.Button_Rset.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Rset.Name = "Button_Rset"
        Me.Button_Rset.Size = New System.Drawing.Size(85, 35)
        Me.Button_Rset.TabIndex = 4
        Me.Button_Rset.Text = "Calculate"
        Me.Button_Rset.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(232, 198)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 15)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "KΩ"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(93, 198)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 15)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "Ω"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(21, 28)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 15)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "Item Select："
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton_Rset_Rset_Open)
        Me.GroupBox5.Controls.Add(Me.RadioButton_Rset_Use_Rset)
        Me.GroupBox5.Location = New System.Drawing.Point(21, 73)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(380, 65)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Condition"
        '
        'RadioButton_Rset_Rset_Open
        '
        Me.RadioButton_Rset_Rset_Open.AutoSize = True
        Me.RadioButton_Rset_Rset_Open.Location = New System.Drawing.Point(226, 32)
        Me.RadioButton_Rset_Rset_Open.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_Rset_Rset_Open.Name = "RadioButton_Rset_Rset_Open"
        Me.RadioButton_Rset_Rset_Open.Size = New System.Drawing.Size(86, 19)
        Me.RadioButton_Rset_Rset_Open.TabIndex = 12
        Me.RadioButton_Rset_Rset_Open.TabStop = True
        Me.RadioButton_Rset_Rset_Open.Text = "Rset Open"
        Me.RadioButton_Rset_Rset_Open.UseVisualStyleBackColor = True
        '
        'RadioButton_Rset_Use_Rset
        '
        Me.RadioButton_Rset_Use_Rset.AutoSize = True
        Me.RadioButton_Rset_Use_Rset.Location = New System.Drawing.Point(27, 32)
        Me.RadioButton_Rset_Use_Rset.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_Rset_Use_Rset.Name = "RadioButton_Rset_Use_Rset"
        Me.RadioButton_Rset_Use_Rset.Size = New System.Drawing.Size(77, 19)
        Me.RadioButton_Rset_Use_Rset.TabIndex = 1
        Me.RadioButton_Rset_Use_Rset.TabStop = True
        Me.RadioButton_Rset_Use_Rset.Text = "Use Rset"
        Me.RadioButton_Rset_Use_Rset.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(21, 159)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 15)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Rsns："
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(161, 159)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 15)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Rset："
        '
        'TextBox_Rset_Rsns
        '
        Me.TextBox_Rset_Rsns.Location = New System.Drawing.Point(24, 190)
        Me.TextBox_Rset_Rsns.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Rset_Rsns.Name = "TextBox_Rset_Rsns"
        Me.TextBox_Rset_Rsns.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_Rset_Rsns.TabIndex = 2
        '
        'TextBox_Rset_Rset
        '
        Me.TextBox_Rset_Rset.Location = New System.Drawing.Point(163, 190)
        Me.TextBox_Rset_Rset.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Rset_Rset.Name = "TextBox_Rset_Rset"
        Me.TextBox_Rset_Rset.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_Rset_Rset.TabIndex = 3
        '
        'ComboBox_ItemSelect
        '
        Me.ComboBox_ItemSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_ItemSelect.FormattingEnabled = True
        Me.ComboBox_ItemSelect.Items.AddRange(New Object() {"R1580N001A", "R1580N002A", "R1580N003A"})
        Me.ComboBox_ItemSelect.Location = New System.Drawing.Point(113, 26)
        Me.ComboBox_ItemSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ItemSelect.Name = "ComboBox_ItemSelect"
        Me.ComboBox_ItemSelect.Size = New System.Drawing.Size(135, 23)
        Me.ComboBox_ItemSelect.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.TextBox_PWM_Rset)
        Me.TabPage2.Controls.Add(Me.TextBox_PWM_Frequency)
        Me.TabPage2.Controls.Add(Me.Button_PWM)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(421, 406)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Cset"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.TextBox_PWM_Cset)
        Me.GroupBox4.Location = New System.Drawing.Point(22, 218)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(375, 75)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Result"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(286, 38)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 15)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "uF"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 38)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(154, 15)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Cset should be more than "
        '
        'TextBox_PWM_Cset
        '
        Me.TextBox_PWM_Cset.Location = New System.Drawing.Point(217, 28)
        Me.TextBox_PWM_Cset.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PWM_Cset.Name = "TextBox_PWM_Cset"
        Me.TextBox_PWM_Cset.ReadOnly = True
        Me.TextBox_PWM_Cset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_PWM_Cset.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_PWM_Cset.TabIndex = 5
        Me.TextBox_PWM_Cset.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton_PWM_Rset_Open)
        Me.GroupBox3.Controls.Add(Me.RadioButton_PWM_Use_Rset)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 19)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(380, 65)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Condition"
        '
        'RadioButton_PWM_Rset_Open
        '
        Me.RadioButton_PWM_Rset_Open.AutoSize = True
        Me.RadioButton_PWM_Rset_Open.Location = New System.Drawing.Point(233, 30)
        Me.RadioButton_PWM_Rset_Open.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_PWM_Rset_Open.Name = "RadioButton_PWM_Rset_Open"
        Me.RadioButton_PWM_Rset_Open.Size = New System.Drawing.Size(86, 19)
        Me.RadioButton_PWM_Rset_Open.TabIndex = 12
        Me.RadioButton_PWM_Rset_Open.TabStop = True
        Me.RadioButton_PWM_Rset_Open.Text = "Rset Open"
        Me.RadioButton_PWM_Rset_Open.UseVisualStyleBackColor = True
        '
        'RadioButton_PWM_Use_Rset
        '
        Me.RadioButton_PWM_Use_Rset.AutoSize = True
        Me.RadioButton_PWM_Use_Rset.Location = New System.Drawing.Point(25, 30)
        Me.RadioButton_PWM_Use_Rset.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_PWM_Use_Rset.Name = "RadioButton_PWM_Use_Rset"
        Me.RadioButton_PWM_Use_Rset.Size = New System.Drawing.Size(77, 19)
        Me.RadioButton_PWM_Use_Rset.TabIndex = 11
        Me.RadioButton_PWM_Use_Rset.TabStop = True
        Me.RadioButton_PWM_Use_Rset.Text = "Use Rset"
        Me.RadioButton_PWM_Use_Rset.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(251, 169)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 15)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "KΩ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(95, 167)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 15)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "KHz"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(179, 128)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 15)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Rset："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 128)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 15)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "PWM Frequency："
        '
        'TextBox_PWM_Rset
        '
        Me.TextBox_PWM_Rset.Location = New System.Drawing.Point(182, 159)
        Me.TextBox_PWM_Rset.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PWM_Rset.Name = "TextBox_PWM_Rset"
        Me.TextBox_PWM_Rset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_PWM_Rset.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_PWM_Rset.TabIndex = 3
        '
        'TextBox_PWM_Frequency
        '
        Me.TextBox_PWM_Frequency.Location = New System.Drawing.Point(26, 159)
        Me.TextBox_PWM_Frequency.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PWM_Frequency.Name = "TextBox_PWM_Frequency"
        Me.TextBox_PWM_Frequency.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_PWM_Frequency.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_PWM_Frequency.TabIndex = 2
        '
        'Button_PWM
        '
        Me.Button_PWM.Location = New System.Drawing.Point(317, 152)
        Me.Button_PWM.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_PWM.Name = "Button_PWM"
        Me.Button_PWM.Size = New System.Drawing.Size(85, 35)
        Me.Button_PWM.TabIndex = 4
        Me.Button_PWM.Text = "Calculate"
        Me.Button_PWM.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox_tDIMDLY_Rset)
        Me.TabPage1.Controls.Add(Me.TextBox_tDIMDLY_Cset)
        Me.TabPage1.Controls.Add(Me.Button_tDIM)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(421, 406)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "tDIMDLY"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton_tDIM_Rset_Open)
        Me.GroupBox2.Controls.Add(Me.RadioButton_tDIM_Use_Rset)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 19)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(380, 65)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Condition"
        '
        'RadioButton_tDIM_Rset_Open
        '
        Me.RadioButton_tDIM_Rset_Open.AutoSize = True
        Me.RadioButton_tDIM_Rset_Open.Location = New System.Drawing.Point(233, 30)
        Me.RadioButton_tDIM_Rset_Open.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_tDIM_Rset_Open.Name = "RadioButton_tDIM_Rset_Open"
        Me.RadioButton_tDIM_Rset_Open.Size = New System.Drawing.Size(86, 19)
        Me.RadioButton_tDIM_Rset_Open.TabIndex = 12
        Me.RadioButton_tDIM_Rset_Open.TabStop = True
        Me.RadioButton_tDIM_Rset_Open.Text = "Rset Open"
        Me.RadioButton_tDIM_Rset_Open.UseVisualStyleBackColor = True
        '
        'RadioButton_tDIM_Use_Rset
        '
        Me.RadioButton_tDIM_Use_Rset.AutoSize = True
        Me.RadioButton_tDIM_Use_Rset.Location = New System.Drawing.Point(25, 30)
        Me.RadioButton_tDIM_Use_Rset.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_tDIM_Use_Rset.Name = "RadioButton_tDIM_Use_Rset"
        Me.RadioButton_tDIM_Use_Rset.Size = New System.Drawing.Size(77, 19)
        Me.RadioButton_tDIM_Use_Rset.TabIndex = 11
        Me.RadioButton_tDIM_Use_Rset.TabStop = True
        Me.RadioButton_tDIM_Use_Rset.Text = "Use Rset"
        Me.RadioButton_tDIM_Use_Rset.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox_tDIMDLY_High)
        Me.GroupBox1.Controls.Add(Me.TextBox_tDIMDLY_Low)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 218)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(375, 75)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Result"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(333, 40)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 15)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "mS"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(93, 40)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "mS"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(140, 40)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "≦ tDIMDLY ≦"
        '
        'TextBox_tDIMDLY_High
        '
        Me.TextBox_tDIMDLY_High.Location = New System.Drawing.Point(264, 30)
        Me.TextBox_tDIMDLY_High.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_tDIMDLY_High.Name = "TextBox_tDIMDLY_High"
        Me.TextBox_tDIMDLY_High.ReadOnly = True
        Me.TextBox_tDIMDLY_High.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_tDIMDLY_High.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_tDIMDLY_High.TabIndex = 6
        Me.TextBox_tDIMDLY_High.TabStop = False
        '
        'TextBox_tDIMDLY_Low
        '
        Me.TextBox_tDIMDLY_Low.Location = New System.Drawing.Point(24, 30)
        Me.TextBox_tDIMDLY_Low.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_tDIMDLY_Low.Name = "TextBox_tDIMDLY_Low"
        Me.TextBox_tDIMDLY_Low.ReadOnly = True
        Me.TextBox_tDIMDLY_Low.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_tDIMDLY_Low.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_tDIMDLY_Low.TabIndex = 5
        Me.TextBox_tDIMDLY_Low.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(251, 169)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "KΩ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(95, 169)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "uF"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(179, 128)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Rset："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 128)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Cset："
        '
        'TextBox_tDIMDLY_Rset
        '
        Me.TextBox_tDIMDLY_Rset.Location = New System.Drawing.Point(182, 159)
        Me.TextBox_tDIMDLY_Rset.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_tDIMDLY_Rset.Name = "TextBox_tDIMDLY_Rset"
        Me.TextBox_tDIMDLY_Rset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_tDIMDLY_Rset.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_tDIMDLY_Rset.TabIndex = 3
        '
        'TextBox_tDIMDLY_Cset
        '
        Me.TextBox_tDIMDLY_Cset.Location = New System.Drawing.Point(26, 159)
        Me.TextBox_tDIMDLY_Cset.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_tDIMDLY_Cset.Name = "TextBox_tDIMDLY_Cset"
        Me.TextBox_tDIMDLY_Cset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_tDIMDLY_Cset.Size = New System.Drawing.Size(65, 25)
        Me.TextBox_tDIMDLY_Cset.TabIndex = 2
        '
        'Button_tDIM
        '
        Me.Button_tDIM.Location = New System.Drawing.Point(317, 152)
        Me.Button_tDIM.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_tDIM.Name = "Button_tDIM"
        Me.Button_tDIM.Size = New System.Drawing.Size(85, 35)
        Me.Button_tDIM.TabIndex = 4
        Me.Button_tDIM.Text = "Calculate"
        Me.Button_tDIM.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 438)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(141, 15)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Made by Example Labs"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(361, 438)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 15)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Ver. 1.00"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(433, 462)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Text = "R1580 Calculater"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox_tDIMDLY_High As TextBox
    Friend WithEvents TextBox_tDIMDLY_Low As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox_tDIMDLY_Rset As TextBox
    Friend WithEvents TextBox_tDIMDLY_Cset As TextBox
    Friend WithEvents Button_tDIM As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents RadioButton_tDIM_Rset_Open As RadioButton
    Friend WithEvents RadioButton_tDIM_Use_Rset As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents RadioButton_PWM_Rset_Open As RadioButton
    Friend WithEvents RadioButton_PWM_Use_Rset As RadioButton
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox_PWM_Rset As TextBox
    Friend WithEvents TextBox_PWM_Frequency As TextBox
    Friend WithEvents Button_PWM As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox_PWM_Cset As TextBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBox_LED_Current As TextBox
    Friend WithEvents TextBox_Source_V As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents RadioButton_Rset_Rset_Open As RadioButton
    Friend WithEvents RadioButton_Rset_Use_Rset As RadioButton
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBox_Rset_Rsns As TextBox
    Friend WithEvents TextBox_Rset_Rset As TextBox
    Friend WithEvents ComboBox_ItemSelect As ComboBox
    Friend WithEvents Button_Rset As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents GroupBox6 As GroupBox
End Class
