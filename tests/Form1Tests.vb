''' <summary>
''' One test a job of the window, each through the program as Main starts it, in a fresh folder.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Lines are in the order mnuSave writes them, because OpenFile reads by position.
    ''' "Monophasemeter = yes" gives meter index 1, "1h" gives rate index 7, and each count line is
    ''' followed by exactly that many ovs rows.
    ''' </summary>
    Private Shared ReadOnly Sample() As String = {"Profile = Set", "Dimension = 2G", "Monophasemeter = yes", "Polyphasemeter = no",
        "Rate = 1h", "DateFormat = MM.DD.YY", "Decimal = .", "FirstRecord = 01.01.10 00:00:00", "SetDateTime = 05.06.26 07:08:09",
        "SummerTime = yes", "Monophase = 1", "ovs(36)", "Polyphase = 2", "ovs(2)", "ovs(126)"}

    ''' <summary>
    ''' Checks what OpenFile sets from Sample. The meter type and rate are compared as indexes,
    ''' because OpenFile stores them by index.
    ''' </summary>
    Private Shared Sub ShowsSample(ByVal w As Form1)
        Assert.Equal({"2G", "MM.DD.YY"}, {w.cmbDimension.Text, w.cmbDateFormat.Text})
        Assert.Equal({1, 7}, {w.cmbMeterType.SelectedIndex, w.cmbRate.SelectedIndex})
        Assert.True(w.rbtDot.Checked)
        ' ovs(36) is listed under Monophase, so chkOvsM036 is ticked. chkOvsM000 is clear because
        ' OpenFile unchecks the whole panel before applying the listed rows.
        Assert.Equal({True, False}, {w.chkOvsM036.Checked, w.chkOvsM000.Checked})
        ' ovs(2) and ovs(126) come from the two rows after "Polyphase = 2". The unlisted chkOvs003
        ' stays clear.
        Assert.Equal({True, True, False}, {w.chkOvs002.Checked, w.chkOvs126.Checked, w.chkOvs003.Checked})
    End Sub

    ''' <summary>
    ''' Three-phase boxes come first, then single-phase. OfType skips any panel control that is not
    ''' a CheckBox.
    ''' </summary>
    Private Shared Function Boxes(ByVal w As Form1) As IEnumerable(Of CheckBox)
        Return w.pnlThreePhase.Controls.OfType(Of CheckBox)().Concat(w.pnlSinglePhase.Controls.OfType(Of CheckBox)())
    End Function

#Region " Start "
    ''' <summary>A missing file, and a whole one with a card size the list lacks.</summary>
    <Theory, InlineData(False), InlineData(True)>
    Public Sub StartWithoutReadableProfileShowsDefaults(ByVal badProfile As Boolean)
        Using run As New ProgramRun
            ' Line index 1 is swapped for a size no combo item matches. OpenFile(True) then sets
            ' bError and loads defaults, just as a missing file does through the Catch.
            If badProfile Then run.Write("PROFILE.DAT", Sample.Select(Function(l, i) If(i = 1, "Dimension = 3G", l)).ToArray())
            run.Run(Sub(w)
                        ' These are the values LoadDefualtValues sets: "1G", rate index 3, meter
                        ' index 0, the first date format and a comma.
                        Assert.Equal({"1G", "DD/MM/YY"}, {w.cmbDimension.Text, w.cmbDateFormat.Text})
                        Assert.Equal({0, 3}, {w.cmbMeterType.SelectedIndex, w.cmbRate.SelectedIndex})
                        Assert.True(w.rbtComma.Checked)
                        ' The expected boxes depend on the contents of ovs_def_three and
                        ' ovs_def_single.
                        Assert.Equal({True, False, True, False}, {w.chkOvs003.Checked, w.chkOvs000.Checked, w.chkOvsM000.Checked, w.chkOvsM008.Checked})
                        ' No config.ini means language 1. The label is not what LoadDefualtValues
                        ' writes, so it comes from the language step Form1_Load runs after
                        ' OpenFile.
                        Assert.Equal({"&Open", "Date and time: "}, {w.mnuOpen.Text, w.lblDate.Text})
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub StartReadsProfileAndLanguage()
        Using run As New ProgramRun
            run.Write("PROFILE.DAT", Sample)
            ' "2" selects the German table when Form1_Load reads config.ini.
            run.Write("config.ini", "2")
            run.Run(Sub(w)
                        ShowsSample(w)
                        ' The date comes from SetDateTime and survives the language switch, even
                        ' though OpenFile ran before the language was read.
                        Assert.Equal({"&Öffnen", "Datum und Uhrzeit: 05.06.26 07:08:09"}, {w.mnuOpen.Text, w.lblDate.Text})
                    End Sub)
        End Using
    End Sub
#End Region

#Region " Open "
    ''' <summary>Open reads the chosen file; Cancel leaves the profile read at start as it was.</summary>
    <Theory, InlineData(False), InlineData(True)>
    Public Sub OpenReadsTheChosenProfile(ByVal cancel As Boolean)
        Using run As New ProgramRun
            If cancel Then
                run.Write("PROFILE.DAT", Sample)
            Else
                run.Write("other.dat", Sample)
                ' FileToOpen is the path the open dialog hands back in this run.
                run.FileToOpen = Path.Combine(run.Folder, "other.dat")
            End If
            run.Run(Sub(w)
                        w.mnuOpen.PerformClick()
                        ' No captions means OpenFile showed no message box. With Cancel the dialog
                        ' result is not OK, so nothing is read and the start-up values stay.
                        Assert.Empty(run.Captions)
                        ShowsSample(w)
                        Assert.Equal("Date and time: 05.06.26 07:08:09", w.lblDate.Text)
                    End Sub)
        End Using
    End Sub

    ''' <summary>A value no list holds, and a file that stops early, both end in the error box.</summary>
    <Theory, InlineData("Dimension = 3G", 15), InlineData("Dimension = 2G", 5)>
    Public Sub OpenReportsAnUnreadableProfile(ByVal dimension As String, ByVal lines As Integer)
        Using run As New ProgramRun
            ' Take(15) keeps every line but breaks the size. Take(5) ends after the Rate line, so
            ' the next ReadLine returns Nothing, Substring throws and the Catch shows the box.
            run.Write("bad.dat", Sample.Take(lines).Select(Function(l, i) If(i = 1, dimension, l)).ToArray())
            run.FileToOpen = Path.Combine(run.Folder, "bad.dat")
            run.Run(Sub(w)
                        w.mnuOpen.PerformClick()
                        Assert.Equal({"Error"}, run.Captions)
                    End Sub)
        End Using
    End Sub
#End Region

#Region " Save "
    <Fact>
    Public Sub SaveWritesProfileAndLanguageThatReadBack()
        Using run As New ProgramRun
            run.Run(Sub(w)
                        ' Italian sets language 0, which Save writes to config.ini.
                        w.mnuItaliano.PerformClick()
                        w.cmbDimension.SelectedIndex = 3
                        w.cmbMeterType.SelectedIndex = 1
                        w.cmbRate.SelectedIndex = 0
                        w.cmbDateFormat.SelectedIndex = 2
                        w.rbtDot.Checked = True
                        ' The box is checked, so the saved day is real rather than "XX".
                        w.chkUpdateDate.Checked = True
                        For Each box As CheckBox In Boxes(w)
                            ' Tag 4 is the only single-phase choice, giving "Monophase = 1" and
                            ' "ovs(4)".
                            box.Checked = box Is w.chkOvsM004 OrElse box Is w.chkOvs126 OrElse box Is w.chkOvs002
                        Next
                        w.mnuSave.PerformClick()

                        ' The success box is titled with the form's caption.
                        Assert.Equal({"SD Card"}, run.Captions)
                        Dim saved() As String = run.Read("PROFILE.DAT")
                        Assert.Equal({"Profile = Set", "Dimension = 8G", "Monophasemeter = yes", "Polyphasemeter = no", "Rate = 30s",
                                      "DateFormat = MM/DD/YY", "Decimal = .", "FirstRecord = 01.01.10 00:00:00"}, saved.Take(8))
                        Assert.Matches("^SetDateTime = \d\d\.\d\d\.\d\d \d\d:\d\d:\d\d$", saved(8))
                        ' Rows follow tag order 0 to 126, so ovs(2) is written before ovs(126).
                        Assert.Equal({"SummerTime = yes", "Monophase = 1", "ovs(4)", "Polyphase = 2", "ovs(2)", "ovs(126)"}, saved.Skip(9))
                        Assert.Equal({"0"}, run.Read("config.ini"))

                        ' "SetDateTime = " is 11 + 3 = 14 characters, so Substring(14) leaves the
                        ' saved date. After the save, OpenFile(True) shows it with the Italian
                        ' prefix.
                        Assert.Equal("Data e ora: " & saved(8).Substring(14), w.lblDate.Text)
                        ' Save clears the update box so that only one save writes the real day.
                        Assert.False(w.chkUpdateDate.Checked)
                        Assert.Equal({"8G", "MM/DD/YY"}, {w.cmbDimension.Text, w.cmbDateFormat.Text})
                        Assert.Equal({1, 0}, {w.cmbMeterType.SelectedIndex, w.cmbRate.SelectedIndex})
                        Assert.Equal(3, Boxes(w).Count(Function(b) b.Checked))
                    End Sub)
        End Using
    End Sub

    ''' <summary>From no files, and from a profile that stops early with a config.ini of no number.</summary>
    <Theory, InlineData(False), InlineData(True)>
    Public Sub SaveOfTheDefaultsReadsBack(ByVal afterFailedReads As Boolean)
        Using run As New ProgramRun
            If afterFailedReads Then
                ' The file ends after the Dimension line, so reading the meter type throws and
                ' defaults load. "abc" fails the Integer conversion, so language falls back to 1.
                run.Write("PROFILE.DAT", Sample.Take(2).ToArray())
                run.Write("config.ini", "abc")
            End If
            run.Run(Sub(w)
                        w.mnuSave.PerformClick()
                        Dim saved() As String = run.Read("PROFILE.DAT")
                        ' Meter index 0 writes "Polyphasemeter = yes" and rate index 3 writes
                        ' "5m".
                        Assert.Equal({"Polyphasemeter = yes", "Rate = 5m"}, saved.Skip(3).Take(2))
                        Assert.Equal({"1"}, run.Read("config.ini"))
                        ' The update box is unchecked, so the day is written as "XX". Re-reading
                        ' the file then shows the dashes.
                        Assert.StartsWith("SetDateTime = XX.", saved(8))
                        Assert.Equal(3, w.cmbRate.SelectedIndex)
                        Assert.Equal("Date and time: ----------", w.lblDate.Text)
                    End Sub)
        End Using
    End Sub

    ''' <summary>With config.ini held open by another program, Save ends in the error box and leaves the profile whole and closed.</summary>
    <Fact>
    Public Sub SaveReportsAConfigIniItCannotWrite()
        Using run As New ProgramRun
            run.Write("PROFILE.DAT", Sample)
            ' FileShare.None makes the StreamWriter on config.ini throw. This happens after the
            ' profile has been fully written and closed.
            Using held As New FileStream(Path.Combine(run.Folder, "config.ini"), FileMode.Create, FileAccess.Write, FileShare.None)
                run.Run(Sub(w)
                            w.mnuSave.PerformClick()
                            ' The Catch exits before OpenFile(True) and before the success box, so
                            ' only the error caption appears.
                            Assert.Equal({"Error"}, run.Captions)
                        End Sub)
            End Using
            Dim saved() As String = run.Read("PROFILE.DAT")
            Assert.Equal(Sample.Take(8), saved.Take(8))
            Assert.Equal(Sample.Skip(9), saved.Skip(9))
        End Using
    End Sub
#End Region

#Region " Channel buttons "
    <Theory, InlineData(True), InlineData(False)>
    Public Sub SelectAllAndDeselectAllSetEveryChannel(ByVal selectAll As Boolean)
        Using run As New ProgramRun
            run.Run(Sub(w)
                        If selectAll Then w.btnSelectAll.PerformClick() Else w.btnDeselectAll.PerformClick()
                        Assert.All(Boxes(w), Sub(b) Assert.Equal(selectAll, b.Checked))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SelectEnergiesTicksTheEnergiesAndKeepsTheRest()
        Using run As New ProgramRun
            run.Run(Sub(w)
                        For Each box As CheckBox In Boxes(w)
                            ' Tag 126 and tag 40 lie outside both energy ranges. They are
                            ' pre-ticked to show that btnEnergies keeps boxes it does not cover.
                            box.Checked = box Is w.chkOvs126 OrElse box Is w.chkOvsM040
                        Next
                        w.btnEnergies.PerformClick()
                        Assert.All(Boxes(w), Sub(b)
                                                 Dim tag As Integer = CInt(b.Tag)
                                                 ' The expectation mirrors btnEnergies: tags 0 to 7
                                                 ' or 16 to 39 are ticked. tag <= 7 assumes no
                                                 ' negative tags.
                                                 Assert.Equal(tag <= 7 OrElse (tag >= 16 AndAlso tag <= 39) OrElse b Is w.chkOvs126 OrElse b Is w.chkOvsM040, b.Checked)
                                             End Sub)
                    End Sub)
        End Using
    End Sub
#End Region

    <Fact>
    Public Sub LanguageMenuSetsCaptionsFromItsTable()
        Using run As New ProgramRun
            run.Run(Sub(w)
                        ' The index stays 12 across every switch. Only the item text changes with
                        ' the table.
                        w.cmbRate.SelectedIndex = 12
                        w.mnuGerman.PerformClick()
                        Assert.Equal({"&Öffnen", "Datum und Uhrzeit: ", "8 Std."}, {w.mnuOpen.Text, w.lblDate.Text, w.cmbRate.Text})
                        w.mnuItaliano.PerformClick()
                        Assert.Equal({"&Apri", "Data e ora: ", "8 Ore"}, {w.mnuOpen.Text, w.lblDate.Text, w.cmbRate.Text})
                        w.mnuEnglish.PerformClick()
                        Assert.Equal({"&Open", "Date and time: ", "8 Hours"}, {w.mnuOpen.Text, w.lblDate.Text, w.cmbRate.Text})
                    End Sub)
        End Using
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub ExitClosesTheWindow(ByVal fromMenu As Boolean)
        Using run As New ProgramRun
            run.Run(Sub(w)
                        If fromMenu Then w.mnuExit.PerformClick() Else w.btnExit.PerformClick()
                        ' Both handlers call Me.Close. IsDisposed shows that the window closed.
                        Assert.True(w.IsDisposed)
                    End Sub)
        End Using
    End Sub

End Class
