''' <summary>
''' Turns per-slot stat entries into a displayed damage range. The two combo-box handlers enable the
''' input areas and the calculate button once both a class and a weapon are selected; nothing here
''' disables them again. btnCalc_Click maps the class index to a base percentage and the weapon
''' index to a multiplier. It totals the text-box groups through sum, then formats CalcDamage's
''' two-element result as "min ~ max".
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Multipliers chosen by cmbWeapon.SelectedIndex in btnCalc_Click; whichever is chosen becomes
    ''' CalcDamage's leading factor.
    ''' </summary>
    Const WpOneHand As Single = 1.2
    Const WpTwoHand As Single = 1.34
    Const WpSpear As Single = 1.49
    Const WpWand As Single = 1.0
    Const WpBow As Single = 1.3
    Const WpBowGun As Single = 1.35
    Const WpGauntlet As Single = 1.75
    Const WpShortSword As Single = 1.3
    Const WpKnuckle As Single = 1.7
    Const WpGun As Single = 1.5

    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.Click
        Dim MStat As Integer
        Dim SStat As Integer
        Dim DamagePercent As Integer
        Dim BasicDamage As Integer
        ' Indices 0, 4 and 5 give 20, 1, 3 and 6 give 15, and 2 gives 25; an index with no case
        ' leaves 0.
        Select Case cmbClass.SelectedIndex
            Case 0 '전사
                BasicDamage = 20
            Case 4 '해적
                BasicDamage = 20
            Case 5 '도적
                BasicDamage = 20

            Case 1 '궁수
                BasicDamage = 15

            Case 3 '메카닉
                BasicDamage = 15
            Case 6 '나이트워커
                BasicDamage = 15
            Case 2 '마법사
                BasicDamage = 25
        End Select
        Dim Weapon As Single


        Select Case cmbWeapon.SelectedIndex
            Case 0 '한손무기
                Weapon = WpOneHand
            Case 1 '두손무기
                Weapon = WpTwoHand
            Case 2 '창,폴암
                Weapon = WpSpear
            Case 3 '스탶,완드
                Weapon = WpWand
            Case 4 '활
                Weapon = WpBow
            Case 5 '석궁
                Weapon = WpBowGun
            Case 6 '아대
                Weapon = WpGauntlet
            Case 7 '단검,블레이드
                Weapon = WpShortSword
            Case 8 '너클
                Weapon = WpKnuckle
            Case 9 '총
                Weapon = WpGun
        End Select
        Dim DmgResult(0 To 1) As Integer
        ' Flat main-stat boxes are scaled by the summed percent rows 3 and 5, and row 5 is shared
        ' with SStat. Assigning the result to Integer rounds it: flat 1000 with 20 and 10 gives
        ' 1000 * 1.3 = 1300.
        MStat = sum({txtMS, txt1BD, txt1Belt, txt1Cape, txt1Ear, txt1Etc, txt1Eye, txt1Face, txt1Glove, txt1Hat, txt1Medal, txt1NL, txt1OA, txt1Pants, txt1Pet, txt1Ring, txt1S, txt1Shirt, txt1Shoes, txt1WP1, txt1WP2}) * (1 + (sum({txt3Belt, txt3Cape, txt3Ear, txt3Etc, txt3Eye, txt3Glove, txt3Hat, txt3NL, txt3OA, txt3Pants, txt3Ring, txt3Shirt, txt3Shoes, txt3WP1, txt3WP2}) + sum({txt5Belt, txt5Cape, txt5Ear, txt5Etc, txt5Eye, txt5Glove, txt5Hat, txt5NL, txt5OA, txt5Pants, txt5Ring, txt5Shirt, txt5Shoes, txt5WP1, txt5WP2})) / 100)
        SStat = sum({txtSS, txt2BD, txt2Belt, txt2Cape, txt2Ear, txt2Etc, txt2Eye, txt2Face, txt2Glove, txt2Hat, txt2Medal, txt2NL, txt2OA, txt2Pants, txt2Pet, txt2Ring, txt2S, txt2Shirt, txt2Shoes, txt2WP1, txt2WP2}) * (1 + (sum({txt4Belt, txt4Cape, txt4Ear, txt4Etc, txt4Eye, txt4Glove, txt4Hat, txt4NL, txt4OA, txt4Pants, txt4Ring, txt4Shirt, txt4Shoes, txt4WP1, txt4WP2}) + sum({txt5Belt, txt5Cape, txt5Ear, txt5Etc, txt5Eye, txt5Glove, txt5Hat, txt5NL, txt5OA, txt5Pants, txt5Ring, txt5Shirt, txt5Shoes, txt5WP1, txt5WP2})) / 100)
        ' Row 6 is scaled by row 7 as a percentage, for example 100 with 10 gives 110.
        DamagePercent = sum({txt6BD, txt6Belt, txt6Etc, txt6Face, txt6Glove, txt6Hat, txt6Medal, txt6NL, txt6Pet, txt6Ring, txt6S, txt6WP1, txt6WP2}) * (1 + sum({txt7Etc, txt7WP1, txt7WP2}) / 100)
        lblMS.Text = MStat
        lblSS.Text = SStat
        ' Val reads the leading number of the text, so an empty box adds 0 to the class base.
        BasicDamage = BasicDamage + Val(txtBasic.Text)
        Me.Text = BasicDamage
        DmgResult = CalcDamage(Weapon, MStat, SStat, DamagePercent, BasicDamage)
        lblDmg.Text = DmgResult(0) & " ~ " & DmgResult(1)
    End Sub
    Private Function CalcDamage(ByVal Weapon As Single, ByVal MStat As Integer, ByVal SStat As Integer, ByVal Damage As Integer, ByVal Basic As Integer) As Integer()
        ' 4 * MStat + SStat is scaled by the weapon and the damage percent, and Int drops the
        ' fraction. For example, 1.2 * (4*1300 + 200) * 1.1 gives 7128, and Basic 60 then gives a
        ' minimum of Int(4276.8) = 4276. Decimal keeps whole products whole, such as 1.3 * 180 = 234.
        Dim StatDmg As Integer = Int(CDec(Weapon) * (4 * MStat + SStat) * (Damage / 100D))
        Dim MinDmg As Integer = Int(StatDmg * (Basic / 100D))
        Dim ReturnValue(1) As Integer
        ReturnValue(0) = MinDmg
        ReturnValue(1) = StatDmg
        Return ReturnValue
    End Function

    Private Sub cmbClass_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbClass.SelectedIndexChanged
        ' The same test appears in both combo handlers, so the controls unlock whichever selection
        ' is made last.
        If Not (cmbWeapon.SelectedIndex = -1) And Not (cmbClass.SelectedIndex = -1) Then
            Panel1.Enabled = True
            grpMain.Enabled = True
            txtBasic.Enabled = True
            Label29.Enabled = True
            GroupBox1.Enabled = True
            btnCalc.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Empty boxes are skipped, and Val yields 0 for non-numeric text. Each Double addition is
    ''' rounded back into the Integer total.
    ''' </summary>
    Private Function sum(ByVal Tbox As TextBox()) As Integer
        Dim Sum_Opt As Integer = 0
        For Each Obj As TextBox In Tbox
            If Obj.Text = "" Then
            Else
                Sum_Opt = Sum_Opt + Val(Obj.Text)
            End If
        Next
        Return Sum_Opt
    End Function

    Private Sub cmbWeapon_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbWeapon.SelectedIndexChanged
        If Not (cmbWeapon.SelectedIndex = -1) And Not (cmbClass.SelectedIndex = -1) Then
            Panel1.Enabled = True
            grpMain.Enabled = True
            txtBasic.Enabled = True
            Label29.Enabled = True
            GroupBox1.Enabled = True
            btnCalc.Enabled = True
        End If
    End Sub
End Class
