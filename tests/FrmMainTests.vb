''' <summary>
''' Drives the real frmMain as a user does: picks a class and a weapon, types into the slot boxes by
''' name, presses btnCalc and reads the labels and the window title.
''' </summary>
Public Class FrmMainTests
    Private Shared Function Box(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Shows the form, makes both choices, fills the named boxes and presses calculate.</summary>
    Private Shared Function Calculate(classIndex As Integer, weaponIndex As Integer, ParamArray entries As String()) As Form
        ' Both choices are made before any typing because the inputs stay locked until class and
        ' weapon are chosen, and PerformClick raises no Click on a disabled button; the form is
        ' left open and disposed by each caller's Using block.
        Dim form As New frmMain()
        form.Show()
        CType(Box(form, "cmbClass"), ComboBox).SelectedIndex = classIndex
        CType(Box(form, "cmbWeapon"), ComboBox).SelectedIndex = weaponIndex
        ' Entries are read as name/value pairs, so ("txtMS", "1000") sets txtMS to 1000; an odd
        ' count leaves the last name without a value and fails at entries(i + 1).
        For i As Integer = 0 To entries.Length - 1 Step 2
            Box(form, entries(i)).Text = entries(i + 1)
        Next
        CType(Box(form, "btnCalc"), Button).PerformClick()
        Return form
    End Function

    Private Shared Sub AssertInputsEnabled(form As Form, enabled As Boolean)
        For Each name As String In {"Panel1", "grpMain", "txtBasic", "Label29", "GroupBox1", "btnCalc"}
            ' The control name is the failure message, so a failing run names the control that was
            ' in the wrong state.
            Assert.True(Box(form, name).Enabled = enabled, name)
        Next
    End Sub

    <Fact>
    Public Sub StartShowsTheListsWithTheInputsLocked()
        Using form As New frmMain()
            form.Show()
            ' Seven classes and ten weapons match the index ranges the theories below walk
            ' through.
            Assert.Equal(7, CType(Box(form, "cmbClass"), ComboBox).Items.Count)
            Assert.Equal(10, CType(Box(form, "cmbWeapon"), ComboBox).Items.Count)
            AssertInputsEnabled(form, False)
        End Using
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ChoosingClassAndWeaponInEitherOrderUnlocksTheInputs(classFirst As Boolean)
        Using form As New frmMain()
            form.Show()
            Dim first As ComboBox = Box(form, If(classFirst, "cmbClass", "cmbWeapon"))
            Dim second As ComboBox = Box(form, If(classFirst, "cmbWeapon", "cmbClass"))
            ' Index 1 rather than 0 is chosen, and one choice alone leaves everything locked.
            first.SelectedIndex = 1
            AssertInputsEnabled(form, False)
            second.SelectedIndex = 1
            AssertInputsEnabled(form, True)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShowsTheTotalsTheBaseAndTheRange()
        Using form As Form = Calculate(0, 0, "txtMS", "1000", "txtSS", "200", "txt3Hat", "20", "txt5Hat", "10",
                                       "txt6Hat", "100", "txt7WP1", "10", "txtBasic", "40")
            ' Main 1000 raised by row 3's 20 percent and row 5's 10 percent gives 1300; sub 200
            ' gets only row 5's 10 percent, giving 220.
            Assert.Equal("1300", Box(form, "lblMS").Text)
            Assert.Equal("220", Box(form, "lblSS").Text)
            ' The window title is the class base of 20 plus txtBasic's 40, and this percentage is
            ' used as the minimum's share of the maximum.
            Assert.Equal("60", form.Text)
            ' 4 * 1300 + 220 = 5420, times 1.0 for row 6's 100, times 1.1 for row 7's 10, times
            ' 1.2 for weapon 0 gives 7154 after truncation; 60 percent of 7154 truncates to 4292.
            Assert.Equal("4292 ~ 7154", Box(form, "lblDmg").Text)
        End Using
    End Sub

    <Theory>
    <InlineData(0, "20")>
    <InlineData(1, "15")>
    <InlineData(2, "25")>
    <InlineData(3, "15")>
    <InlineData(4, "20")>
    <InlineData(5, "20")>
    <InlineData(6, "15")>
    Public Sub EachClassHasItsBaseDamage(classIndex As Integer, title As String)
        Using form As Form = Calculate(classIndex, 0)
            Assert.Equal(title, form.Text)
        End Using
    End Sub

    ' 4 * 1000 + 1 = 4001 at 100 percent damage, times the weapon; the minimum is class 0's 20 percent of it.
    <Theory>
    <InlineData(0, "960 ~ 4801")>
    <InlineData(1, "1072 ~ 5361")>
    <InlineData(2, "1192 ~ 5961")>
    <InlineData(3, "800 ~ 4001")>
    <InlineData(4, "1040 ~ 5201")>
    <InlineData(5, "1080 ~ 5401")>
    <InlineData(6, "1400 ~ 7001")>
    <InlineData(7, "1040 ~ 5201")>
    <InlineData(8, "1360 ~ 6801")>
    <InlineData(9, "1200 ~ 6001")>
    Public Sub EachWeaponHasItsMultiplier(weaponIndex As Integer, range As String)
        Using form As Form = Calculate(0, weaponIndex, "txtMS", "1000", "txtSS", "1", "txt6WP1", "100")
            Assert.Equal(range, Box(form, "lblDmg").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PercentRowThreeRaisesMainFourSubAndFiveBoth()
        Using form As Form = Calculate(0, 0, "txtMS", "100", "txt1Ring", "100", "txtSS", "100", "txt2Shoes", "100",
                                       "txt3Ring", "10", "txt4Ring", "20", "txt5Ring", "30", "txt5Shoes", "20")
            ' Row 1 adds a flat 100 to main, making 200, and rows 3 and 5 add 60 percent, giving
            ' 320; sub 100 plus row 2's 100 is 200, and rows 4 and 5 add 70 percent, giving 340.
            Assert.Equal("320", Box(form, "lblMS").Text)
            Assert.Equal("340", Box(form, "lblSS").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RowSevenScalesTheSummedRowSix()
        Using form As Form = Calculate(2, 3, "txtMS", "1000", "txt6Ring", "60", "txt6Hat", "40", "txt7WP2", "30", "txt7Etc", "20")
            ' Class 2 has a base of 25 and weapon 3 multiplies by 1.0, so 4 * 1000 is 4000; row 6
            ' sums to 100, and row 7's 30 + 20 multiplies by 1.5 to give 6000; 25 percent of that
            ' is 1500.
            Assert.Equal("1500 ~ 6000", Box(form, "lblDmg").Text)
        End Using
    End Sub

    ' 1.75 * 4001 = 7001.75 and 7001 * 0.99 = 6930.99: both fractions are dropped, not rounded.
    <Fact>
    Public Sub MinAndMaxDropTheirFractions()
        ' The title becomes 20 + 79 = 99, which gives the 0.99 minimum share.
        Using form As Form = Calculate(0, 6, "txtMS", "1000", "txtSS", "1", "txt6WP1", "100", "txtBasic", "79")
            Assert.Equal("6930 ~ 7001", Box(form, "lblDmg").Text)
        End Using
    End Sub

    ' 1.3 * 4 * 45 = 234 and 29 percent of 100 = 29 are whole, so no binary rounding may drop them to 233 and 28.
    <Theory>
    <InlineData(4, "45", "", "58 ~ 234")>
    <InlineData(3, "25", "4", "29 ~ 100")>
    Public Sub WholeResultsKeepTheirLastUnit(weaponIndex As Integer, mainStat As String, mastery As String, range As String)
        ' An empty mastery box leaves class 2's 25 percent, so 25 percent of 234 is 58.5,
        ' truncated to 58.
        Using form As Form = Calculate(2, weaponIndex, "txtMS", mainStat, "txt6WP1", "100", "txtBasic", mastery)
            Assert.Equal(range, Box(form, "lblDmg").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyAndNonNumericBoxesCountAsZero()
        Using form As Form = Calculate(2, 3, "txtMS", "2000", "txtSS", "abc", "txt6WP1", "150")
            Assert.Equal("2000", Box(form, "lblMS").Text)
            ' "abc" in txtSS becomes 0, so the maximum is 4 * 2000 * 1.5 = 12000 and the minimum
            ' is class 2's 25 percent of it, 3000.
            Assert.Equal("0", Box(form, "lblSS").Text)
            Assert.Equal("25", form.Text)
            Assert.Equal("3000 ~ 12000", Box(form, "lblDmg").Text)
        End Using
    End Sub
End Class
