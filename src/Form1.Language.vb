' Relabels the form's menus, tabs, labels, buttons, check boxes and combo boxes from one of three
' parallel string arrays, chosen by the language field. Each control reads a fixed position in the
' array, so ResItaliano, ResEnglish and ResGerman must keep the same layout and hold at least 105
' entries (indexes 0 to 104). The menu handlers store the new language code first and then call
' changeLanguage, which reads that field. The two combo boxes are rebuilt rather than edited, with
' their selected positions saved and restored around the rebuild.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub changeLanguage()
        ' cambiare language per leggere lingua preselezionata
        Dim currentSelection As Integer
        Dim stringhe() As Object

        ' Only codes 0, 1 and 2 assign an array; for any other code stringhe stays Nothing and the
        ' first index below throws, so callers must keep language within 0 to 2.
        Select Case language
            Case 0
                stringhe = Me.ResItaliano
            Case 1
                stringhe = Me.ResEnglish
            Case 2
                stringhe = Me.ResGerman
        End Select

        Me.mnuOpen.Text = stringhe(0)
        Me.mnuSave.Text = stringhe(1)
        Me.mnuLanguage.Text = stringhe(2)
        Me.mnuExit.Text = stringhe(3)

        Me.tbpgTreephase.Text = stringhe(4)
        Me.tbpgsinglephase.Text = stringhe(5)

        Me.lblSDCard.Text = stringhe(6)
        Me.lblMeter.Text = stringhe(7)
        Me.lblRate.Text = stringhe(8)
        Me.lblFormat.Text = stringhe(9)
        Me.grpSeparator.Text = stringhe(10)
        Me.rbtComma.Text = stringhe(11)
        Me.rbtDot.Text = stringhe(12)
        ' The localized prefix is joined with the current strData value, so the date label shows
        ' that value as it is when the language changes.
        Me.lblDate.Text = stringhe(13) & strData
        Me.chkUpdateDate.Text = stringhe(14)
        Me.btnSelectAll.Text = stringhe(15)
        Me.btnDeselectAll.Text = stringhe(16)
        Me.btnEnergies.Text = stringhe(17)
        ' The exit button shares index 3 with the exit menu item, so both always carry the same
        ' caption.
        Me.btnExit.Text = stringhe(3)
        Me.chkOvs126.Text = stringhe(18)
        Me.chkOvs000.Text = stringhe(19)
        Me.chkOvs001.Text = stringhe(20)
        Me.chkOvs002.Text = stringhe(21)
        Me.chkOvs003.Text = stringhe(22)
        Me.chkOvs004.Text = stringhe(23)
        Me.chkOvs005.Text = stringhe(24)
        Me.chkOvs006.Text = stringhe(25)
        Me.chkOvs007.Text = stringhe(26)
        Me.chkOvs008.Text = stringhe(27)
        Me.chkOvs009.Text = stringhe(28)
        Me.chkOvs010.Text = stringhe(29)
        Me.chkOvs011.Text = stringhe(30)
        Me.chkOvs016.Text = stringhe(31)
        Me.chkOvs017.Text = stringhe(32)
        Me.chkOvs018.Text = stringhe(33)
        Me.chkOvs019.Text = stringhe(34)
        Me.chkOvs020.Text = stringhe(35)
        Me.chkOvs021.Text = stringhe(36)
        Me.chkOvs022.Text = stringhe(37)
        Me.chkOvs023.Text = stringhe(38)
        Me.chkOvs024.Text = stringhe(39)
        Me.chkOvs025.Text = stringhe(40)
        Me.chkOvs026.Text = stringhe(41)
        Me.chkOvs027.Text = stringhe(42)
        Me.chkOvs028.Text = stringhe(43)
        Me.chkOvs029.Text = stringhe(44)
        Me.chkOvs030.Text = stringhe(45)
        Me.chkOvs031.Text = stringhe(46)
        Me.chkOvs032.Text = stringhe(47)
        Me.chkOvs033.Text = stringhe(48)
        Me.chkOvs034.Text = stringhe(49)
        Me.chkOvs035.Text = stringhe(50)
        Me.chkOvs036.Text = stringhe(51)
        Me.chkOvs037.Text = stringhe(52)
        Me.chkOvs038.Text = stringhe(53)
        Me.chkOvs039.Text = stringhe(54)
        Me.chkOvs040.Text = stringhe(55)
        Me.chkOvs041.Text = stringhe(56)
        Me.chkOvs042.Text = stringhe(57)
        Me.chkOvs043.Text = stringhe(58)
        Me.chkOvs044.Text = stringhe(59)
        Me.chkOvs045.Text = stringhe(60)
        Me.chkOvs046.Text = stringhe(61)
        Me.chkOvs047.Text = stringhe(62)
        Me.chkOvs048.Text = stringhe(63)
        Me.chkOvs049.Text = stringhe(64)
        Me.chkOvs050.Text = stringhe(65)
        Me.chkOvs051.Text = stringhe(66)
        Me.chkOvs052.Text = stringhe(67)
        Me.chkOvs053.Text = stringhe(68)
        Me.chkOvs054.Text = stringhe(69)
        Me.chkOvs055.Text = stringhe(70)
        Me.chkOvs056.Text = stringhe(71)
        Me.chkOvs057.Text = stringhe(72)
        Me.chkOvs058.Text = stringhe(73)
        Me.chkOvs059.Text = stringhe(74)
        Me.chkOvs060.Text = stringhe(75)
        Me.chkOvs061.Text = stringhe(76)
        Me.chkOvs064.Text = stringhe(77)
        Me.chkOvs065.Text = stringhe(78)
        Me.chkOvs066.Text = stringhe(79)
        Me.chkOvs067.Text = stringhe(80)
        Me.chkOvs068.Text = stringhe(81)
        Me.chkOvs069.Text = stringhe(82)
        Me.chkOvs070.Text = stringhe(83)
        Me.chkOvs090.Text = stringhe(84)
        Me.chkOvs092.Text = stringhe(85)

        ' The M check boxes reuse the captions of the matching plain check boxes where one exists
        ' (indexes 18, 76 to 78, 80, 84, 85); the rest take their own entries from 86 to 100
        ' below.
        Me.chkOvsM126.Text = stringhe(18)
        Me.chkOvsM061.Text = stringhe(76)
        Me.chkOvsM064.Text = stringhe(77)
        Me.chkOvsM065.Text = stringhe(78)
        Me.chkOvsM067.Text = stringhe(80)

        Me.chkOvsM090.Text = stringhe(84)
        Me.chkOvsM092.Text = stringhe(85)

        Me.chkOvsM000.Text = stringhe(86)
        Me.chkOvsM004.Text = stringhe(87)
        Me.chkOvsM008.Text = stringhe(88)
        Me.chkOvsM016.Text = stringhe(89)
        Me.chkOvsM020.Text = stringhe(90)
        Me.chkOvsM024.Text = stringhe(91)
        Me.chkOvsM028.Text = stringhe(92)
        Me.chkOvsM032.Text = stringhe(93)
        Me.chkOvsM036.Text = stringhe(94)
        Me.chkOvsM040.Text = stringhe(95)
        Me.chkOvsM044.Text = stringhe(96)
        Me.chkOvsM050.Text = stringhe(97)
        Me.chkOvsM053.Text = stringhe(98)
        Me.chkOvsM057.Text = stringhe(99)
        Me.chkOvsM068.Text = stringhe(100)

        ' Clearing Items resets SelectedIndex to -1, so the index is saved first and set again
        ' after the items are re-added. That works only because the same items come back in the
        ' same order. If nothing was selected, -1 is restored and the box stays empty.
        currentSelection = Me.cmbMeterType.SelectedIndex
        Me.cmbMeterType.Items.Clear()
        ' The two meter-type entries use the same strings (4 and 5) as the two tab pages.
        Me.cmbMeterType.Items.Add(stringhe(4))
        Me.cmbMeterType.Items.Add(stringhe(5))

        Me.cmbMeterType.SelectedIndex = currentSelection

        ' As with the meter type, the rate selection survives because exactly 15 items are
        ' re-added in a fixed order. For example, a saved index of 7 selects "1 " & stringhe(103)
        ' again in every language. Only the unit text changes between languages; the numbers are
        ' literals.
        currentSelection = Me.cmbRate.SelectedIndex
        Me.cmbRate.Items.Clear()
        ' Index 101 is used only by this first entry. The six entries with index 102 follow, then
        ' one entry with index 103, then seven entries with index 104.
        Me.cmbRate.Items.Add("30 " & stringhe(101))
        Me.cmbRate.Items.Add("1 " & stringhe(102))
        Me.cmbRate.Items.Add("2 " & stringhe(102))
        Me.cmbRate.Items.Add("5 " & stringhe(102))
        Me.cmbRate.Items.Add("10 " & stringhe(102))
        Me.cmbRate.Items.Add("15 " & stringhe(102))
        Me.cmbRate.Items.Add("30 " & stringhe(102))
        Me.cmbRate.Items.Add("1 " & stringhe(103))
        Me.cmbRate.Items.Add("2 " & stringhe(104))
        Me.cmbRate.Items.Add("3 " & stringhe(104))
        Me.cmbRate.Items.Add("4 " & stringhe(104))
        Me.cmbRate.Items.Add("6 " & stringhe(104))
        Me.cmbRate.Items.Add("8 " & stringhe(104))
        Me.cmbRate.Items.Add("12 " & stringhe(104))
        Me.cmbRate.Items.Add("24 " & stringhe(104))
        Me.cmbRate.SelectedIndex = currentSelection

    End Sub

    ''' <summary>
    ''' Each menu handler sets the code before calling changeLanguage, since changeLanguage picks
    ''' the array from the language field at the moment it is called.
    ''' </summary>
    Private Sub mnuItaliano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItaliano.Click
        language = 0
        changeLanguage()
    End Sub

    Private Sub mnuEnglish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEnglish.Click
        language = 1
        changeLanguage()
    End Sub

    Private Sub mnuGerman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGerman.Click
        language = 2
        changeLanguage()
    End Sub

End Class
