' Drives the program's own Main form: the form is shown (so Main_Load runs), a tab is selected
' before its Calculate button is clicked, and controls are found by name. A timer closes any
' message box that a calculation opens, so no test can hang on it.
Public Class MainTests
    Implements IDisposable

    Private ReadOnly Form As New WindowsApplication1.Main()
    Private WithEvents Closer As New Timer With {.Interval = 50}
    Private DialogsClosed As Integer

    Public Sub New()
        Form.Show()
        Closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        Form.Dispose()
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Form).ToList()
            dialog.Close()
            DialogsClosed += 1
        Next
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        Return CType(Form.Controls.Find(name, True).Single(), T)
    End Function

    ' Selects the tab, fills the named fields (name, value, name, value…) and clicks the button.
    Private Sub Calculate(page As String, button As String, ParamArray fields() As String)
        Find(Of TabControl)("TabControl1").SelectedTab = Find(Of TabPage)(page)
        For i = 0 To fields.Length - 1 Step 2
            Find(Of TextBox)(fields(i)).Text = fields(i + 1)
        Next
        Find(Of Button)(button).PerformClick()
    End Sub

    Private Function Text(name As String) As String
        Return Find(Of Control)(name).Text
    End Function

    <Fact>
    Public Sub LoadChecksUseRsetOnEachTabAndChoosesTheFirstVariant()
        For Each radio In {"RadioButton_Rset_Use_Rset", "RadioButton_PWM_Use_Rset", "RadioButton_tDIM_Use_Rset"}
            Assert.True(Find(Of RadioButton)(radio).Checked, radio)
        Next
        Assert.Equal("R1580N001A", Text("ComboBox_ItemSelect"))
    End Sub

    ' The variant sets Kset: 0.4 for R1580N001A, 0.8 for R1580N002A.
    <Theory>
    <InlineData("R1580N001A", "0.2", "200")>
    <InlineData("R1580N002A", "0.4", "400")>
    Public Sub RsetTabGivesSourceVoltageAndLedCurrent(item As String, volts As String, milliamps As String)
        Find(Of ComboBox)("ComboBox_ItemSelect").Text = item
        Calculate("TabPage3", "Button_Rset", "TextBox_Rset_Rsns", "1", "TextBox_Rset_Rset", "300")
        Assert.Equal(volts, Text("TextBox_Source_V"))
        Assert.Equal(milliamps, Text("TextBox_LED_Current"))
    End Sub

    <Fact>
    Public Sub CsetTabGivesTheLeastCset()
        Calculate("TabPage2", "Button_PWM", "TextBox_PWM_Frequency", "1", "TextBox_PWM_Rset", "300")
        Assert.Equal("0.2", Text("TextBox_PWM_Cset"))
    End Sub

    <Fact>
    Public Sub TdimdlyTabGivesTheDelayRange()
        Calculate("TabPage1", "Button_tDIM", "TextBox_tDIMDLY_Cset", "0.1", "TextBox_tDIMDLY_Rset", "300")
        Assert.Equal("37.5", Text("TextBox_tDIMDLY_Low"))
        Assert.Equal("52.5", Text("TextBox_tDIMDLY_High"))
    End Sub

    ' On each tab "Rset Open" hides the Rset input and drops it from the formula; "Use Rset"
    ' shows the input again.
    <Theory>
    <InlineData("TabPage3", "Rset", "Button_Rset", "TextBox_Rset_Rset", "TextBox_Rset_Rsns", "2", "TextBox_Source_V", "0.4")>
    <InlineData("TabPage2", "PWM", "Button_PWM", "TextBox_PWM_Rset", "TextBox_PWM_Frequency", "1", "TextBox_PWM_Cset", "0.1")>
    <InlineData("TabPage1", "tDIM", "Button_tDIM", "TextBox_tDIMDLY_Rset", "TextBox_tDIMDLY_Cset", "0.1", "TextBox_tDIMDLY_High", "105")>
    Public Sub RsetOpenHidesRsetAndDropsItFromTheFormula(page As String, prefix As String, button As String, rset As String, input As String, value As String, result As String, expected As String)
        Find(Of RadioButton)($"RadioButton_{prefix}_Rset_Open").Checked = True
        Calculate(page, button, input, value)
        Assert.False(Find(Of TextBox)(rset).Visible)
        Assert.Equal(expected, Text(result))
        Find(Of RadioButton)($"RadioButton_{prefix}_Use_Rset").Checked = True
        Assert.True(Find(Of TextBox)(rset).Visible)
    End Sub

    ' A failed check says what is wrong in a message box and leaves the last result as it was.
    <Theory>
    <InlineData("TextBox_PWM_Frequency", "")>
    <InlineData("TextBox_PWM_Frequency", "1a")>
    <InlineData("TextBox_PWM_Frequency", "101")>
    <InlineData("TextBox_PWM_Frequency", "0.4")>
    <InlineData("TextBox_PWM_Rset", "")>
    Public Sub FailedCheckStopsTheCalculation(field As String, value As String)
        Calculate("TabPage2", "Button_PWM", "TextBox_PWM_Frequency", "1", "TextBox_PWM_Rset", "300")
        Calculate("TabPage2", "Button_PWM", field, value)
        Assert.Equal(1, DialogsClosed)
        Assert.Equal("0.2", Text("TextBox_PWM_Cset"))
    End Sub
End Class
