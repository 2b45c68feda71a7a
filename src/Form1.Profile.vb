' Reads and writes a plain-text meter profile of "Key = value" lines: dimension, meter type,
' sampling rate, date format, decimal separator, a fixed first-record stamp, a set date and a
' summer-time flag, then a count and an "ovs(N)" line for each checked single-phase and then
' three-phase channel checkbox, where N is the checkbox Tag. mnuSave_Click writes these lines in a
' fixed order, stores the current language in config.ini, then reloads the data file through
' OpenFile(True) so the form shows what was written. OpenFile reads the lines back by position
' rather than by key and stops applying values at the first one it does not recognise. If a load
' fails, the default file falls back to LoadDefualtValues, while a file chosen by the user shows
' an error message. The checkbox buttons set SomethingChanged, and every completed load attempt
' clears it.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Manages the checkBox buttons"
    ''' <summary>
    ''' Checks every box in both panels; the For Each casts each panel control to CheckBox, so the
    ''' panels are expected to hold only checkboxes.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Dim myCheckBox As CheckBox

        For Each myCheckBox In pnlThreePhase.Controls
            myCheckBox.Checked = True
        Next

        For Each myCheckBox In pnlSinglePhase.Controls
            myCheckBox.Checked = True
        Next

        SomethingChanged = True
    End Sub

    ''' <summary>
    ''' Mirror of btnSelectAll_Click, clearing every channel box in both panels.
    ''' </summary>
    Private Sub btnDeselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeselectAll.Click
        Dim myCheckBox As CheckBox

        For Each myCheckBox In pnlThreePhase.Controls
            myCheckBox.Checked = False
        Next

        For Each myCheckBox In pnlSinglePhase.Controls
            myCheckBox.Checked = False
        Next

        SomethingChanged = True
    End Sub

    ''' <summary>
    ''' Adds a fixed range of channels to the current selection without clearing any box.
    ''' </summary>
    Private Sub btnEnergies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnergies.Click
        Dim myCheckBox As CheckBox

        For Each myCheckBox In pnlThreePhase.Controls
            ' And binds tighter than Or, so this tests Tag 0 to 7 or Tag 16 to 39; Tag 5 and Tag
            ' 20 get checked, Tag 10 is left as it was. Tag is an Object, so the comparison is
            ' late-bound.
            If myCheckBox.Tag >= 0 And myCheckBox.Tag <= 7 Or myCheckBox.Tag >= 16 And myCheckBox.Tag <= 39 Then
                myCheckBox.Checked = True
            End If
        Next
        For Each myCheckBox In pnlSinglePhase.Controls
            If myCheckBox.Tag >= 0 And myCheckBox.Tag <= 7 Or myCheckBox.Tag >= 16 And myCheckBox.Tag <= 39 Then
                myCheckBox.Checked = True
            End If
        Next

        SomethingChanged = True
    End Sub
#End Region

#Region " File Menu "
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click

        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the profile to strDataFileName, replacing its contents; the line order here must
    ''' match the order in which OpenFile reads.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        Dim i As Integer
        Dim nP1 As Integer
        Dim nP3 As Integer

        Dim myWriteFile As StreamWriter = Nothing
        Dim myWriteConfigFile As StreamWriter = Nothing

        Dim myCheckBox As CheckBox

        Try
            myWriteFile = New StreamWriter(strDataFileName)

            Dim strRow As String
            strRow = ""

            Dim uDay As String
            Dim curDate As Date

            Dim uMonth As String
            Dim uYear As String
            Dim uHour As String
            Dim uMinute As String
            Dim uSecond As String
            ' A single Now is split into parts, so every part of the written timestamp comes from
            ' the same instant.
            curDate = Now
            uYear = curDate.Year.ToString
            uMonth = curDate.Month.ToString
            uDay = curDate.Day.ToString
            uHour = curDate.Hour.ToString
            uMinute = curDate.Minute.ToString
            uSecond = curDate.Second.ToString

            ' Keeps the last two digits of the year (2024 becomes "24"); the lines after it pad
            ' single digits, so month 3 becomes "03".
            If uYear.Length > 2 Then uYear = uYear.Substring(uYear.Length - 2, 2)
            If uMonth.Length = 1 Then uMonth = "0" & uMonth
            If uDay.Length = 1 Then uDay = "0" & uDay
            If uHour.Length = 1 Then uHour = "0" & uHour
            If uMinute.Length = 1 Then uMinute = "0" & uMinute
            If uSecond.Length = 1 Then uSecond = "0" & uSecond


            ' These counts are written ahead of each channel list, and OpenFile uses them to know
            ' how many "ovs(N)" lines follow.
            nP1 = 0
            For Each myCheckBox In pnlSinglePhase.Controls
                If myCheckBox.Checked = True Then
                    nP1 += 1
                End If
            Next

            nP3 = 0
            For Each myCheckBox In pnlThreePhase.Controls
                If myCheckBox.Checked = True Then
                    nP3 += 1
                End If
            Next

            ' Header line; OpenFile reads it and discards it without checking.
            strRow = "Profile = Set"
            myWriteFile.WriteLine(strRow)

#Region " Dimension "
            'write dimension
            strRow = "Dimension = " & cmbDimension.Text
            myWriteFile.WriteLine(strRow)
#End Region

#Region " Meter Type "

            'write Monophasemeter
            strRow = "Monophasemeter = " & IIf(cmbMeterType.SelectedIndex = 1, "yes", "no")
            myWriteFile.WriteLine(strRow)

            'write Polyphasemeter
            strRow = "Polyphasemeter = " & IIf(cmbMeterType.SelectedIndex = 0, "yes", "no")
            myWriteFile.WriteLine(strRow)
#End Region

#Region " Rate "
            'write Rate
            Select Case cmbRate.SelectedIndex
                Case 0
                    strRow = "Rate = 30s"
                Case 1
                    strRow = "Rate = 1m"
                Case 2
                    strRow = "Rate = 2m"
                Case 3
                    strRow = "Rate = 5m"
                Case 4
                    strRow = "Rate = 10m"
                Case 5
                    strRow = "Rate = 15m"
                Case 6
                    strRow = "Rate = 30m"
                Case 7
                    strRow = "Rate = 1h"
                Case 8
                    strRow = "Rate = 2h"
                Case 9
                    strRow = "Rate = 3h"
                Case 10
                    strRow = "Rate = 4h"
                Case 11
                    strRow = "Rate = 6h"
                Case 12
                    strRow = "Rate = 8h"
                Case 13
                    strRow = "Rate = 12h"
                Case 14
                    strRow = "Rate = 24h"

            End Select
            myWriteFile.WriteLine(strRow)
#End Region

#Region " Date Format "
            'write cmbDateFormat
            strRow = "DateFormat = " & cmbDateFormat.Text
            myWriteFile.WriteLine(strRow)
#End Region

#Region " Decimal Separetor "
            'write Decimal
            strRow = "Decimal = " & IIf(rbtDot.Checked = True, ".", ",")
            myWriteFile.WriteLine(strRow)
#End Region

#Region " First Record"
            'write FirstRecord
            strRow = "FirstRecord = 01.01.10 00:00:00"
            myWriteFile.WriteLine(strRow)
#End Region

#Region " Date "
            'write save date
            strRow = "SetDateTime = " & IIf(chkUpdateDate.Checked = True, uDay, "XX") & "." & uMonth & "." & uYear & Space(1) & uHour & ":" & uMinute & ":" & uSecond
            myWriteFile.WriteLine(strRow)
#End Region

#Region " Summer Time is ever setted"
            'write SummerTime
            strRow = "SummerTime = yes"
            myWriteFile.WriteLine(strRow)
#End Region

#Region " Monophase Number "
            strRow = "Monophase = " & nP1
            myWriteFile.WriteLine(strRow)
            '1) Enumerates monophase channels
            For i = 0 To 126
                For Each myCheckBox In pnlSinglePhase.Controls
                    If myCheckBox.Tag = i Then
                        If myCheckBox.Checked = True Then
                            ' Each line has the form "ovs(12)". OpenFile pulls the number out by
                            ' fixed offsets, so the format must stay exactly like this.
                            strRow = "ovs(" & myCheckBox.Tag & ")"
                            myWriteFile.WriteLine(strRow)
                        End If
                    End If
                Next
            Next
#End Region

#Region " Polyphase Number "
            'Polyphase =
            strRow = "Polyphase = " & nP3
            myWriteFile.WriteLine(strRow)

            '2) Enumerates the three-phase channels
            For i = 0 To 126
                For Each myCheckBox In pnlThreePhase.Controls
                    If myCheckBox.Tag = i Then
                        If myCheckBox.Checked = True Then
                            strRow = "ovs(" & myCheckBox.Tag & ")"
                            myWriteFile.WriteLine(strRow)
                        End If
                    End If
                Next
            Next
#End Region

            myWriteFile.Close()

            ' config.ini is opened by a relative path, so it lands in the process's current
            ' directory. It holds only the language value that Form1_Load reads back.
            myWriteConfigFile = New StreamWriter("config.ini")
            myWriteConfigFile.WriteLine(language)
            myWriteConfigFile.Close()
        Catch myError As Exception
            If myWriteFile IsNot Nothing Then myWriteFile.Close()
            If myWriteConfigFile IsNot Nothing Then myWriteConfigFile.Close()
            MsgBox("Error on file writing", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try

        ' Unchecks the date option, so the next save writes "XX" unless the user checks it again.
        ' The reload then shows the saved file and clears SomethingChanged.
        chkUpdateDate.Checked = False
        OpenFile(True)
        MsgBox("File saved", MsgBoxStyle.Information, Me.Text)
    End Sub

    ''' <summary>
    ''' When withDefault is True, reads strDataFileName with no dialog; when False, asks the user
    ''' for a file. result starts as OK so the default path goes straight to parsing.
    ''' </summary>
    Private Sub OpenFile(ByVal withDefault As Boolean)

        Dim myCheckBox As CheckBox
        Dim i As Integer

        Dim strFileName As String
        Dim nMonoph As Integer
        Dim nChannel As Integer
        Dim nPolyph As Integer

        Dim result As DialogResult = System.Windows.Forms.DialogResult.OK

        If Not withDefault Then
            OpenFileDialog1.FileName = ConstFileName
            OpenFileDialog1.DefaultExt = ".dat"
            OpenFileDialog1.CheckFileExists = True
            OpenFileDialog1.InitialDirectory = strDataPathName
            result = OpenFileDialog1.ShowDialog()

            strFileName = OpenFileDialog1.FileName
        End If

        If result = System.Windows.Forms.DialogResult.OK Then
            ' Resets the date format and decimal separator before parsing; if parsing stops before
            ' those lines, they keep these values.
            cmbDateFormat.SelectedIndex = 0
            rbtComma.Checked = True

            Dim myReadFile As StreamReader = Nothing

            Try
                If withDefault Then strFileName = strDataFileName

                myReadFile = New StreamReader(strFileName)

                Dim strRow As String
                strRow = ""
                Dim strValue As String
                strValue = ""

                Dim bError As Boolean
                bError = False

                'Dimension
                strRow = myReadFile.ReadLine()
                strRow = myReadFile.ReadLine()
                ' Takes the text two characters past "=" (one space is expected): "Dimension = 1G"
                ' has "=" at 10, so the value starts at 12 and is "1G". At end of file ReadLine
                ' returns Nothing, and Substring then throws into the Catch below.
                strValue = strRow.Substring(strRow.IndexOf("=") + 2)

                If cmbDimension.Items.Contains(strValue) = True Then
                    cmbDimension.SelectedIndex = cmbDimension.Items.IndexOf(strValue)
                Else
                    bError = True
                End If

#Region " Type of meter "
                ' From here on each section runs only while bError is False, so the first bad
                ' value stops parsing. Values already applied to controls stay set.
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                    strValue = strRow.Substring(strRow.IndexOf("=") + 2)

                    ' A "yes" on the Monophasemeter line selects index 1 and skips the
                    ' Polyphasemeter line unread. A "no" requires the next line to say "yes" and
                    ' selects index 0.
                    If strValue = "yes" Then
                        cmbMeterType.SelectedIndex = 1

                        strRow = myReadFile.ReadLine()
                    ElseIf strValue = "no" Then
                        strRow = myReadFile.ReadLine()
                        strValue = strRow.Substring(strRow.IndexOf("=") + 2)
                        If strValue = "yes" Then
                            cmbMeterType.SelectedIndex = 0
                        Else
                            bError = True
                        End If
                    Else
                        bError = True
                    End If
                End If
#End Region

#Region " Selected Rate "
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                    strValue = strRow.Substring(strRow.IndexOf("=") + 2)

                    ' Reverse of the save table; any token not listed, including different letter
                    ' case, sets bError.
                    Select Case strValue
                        Case "30s"
                            cmbRate.SelectedIndex = 0
                        Case "1m"
                            cmbRate.SelectedIndex = 1
                        Case "2m"
                            cmbRate.SelectedIndex = 2
                        Case "5m"
                            cmbRate.SelectedIndex = 3
                        Case "10m"
                            cmbRate.SelectedIndex = 4
                        Case "15m"
                            cmbRate.SelectedIndex = 5
                        Case "30m"
                            cmbRate.SelectedIndex = 6
                        Case "1h"
                            cmbRate.SelectedIndex = 7
                        Case "2h"
                            cmbRate.SelectedIndex = 8
                        Case "3h"
                            cmbRate.SelectedIndex = 9
                        Case "4h"
                            cmbRate.SelectedIndex = 10
                        Case "6h"
                            cmbRate.SelectedIndex = 11
                        Case "8h"
                            cmbRate.SelectedIndex = 12
                        Case "12h"
                            cmbRate.SelectedIndex = 13
                        Case "24h"
                            cmbRate.SelectedIndex = 14
                        Case Else
                            bError = True
                    End Select

                End If
#End Region

#Region " Selected Date Format "
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                    strValue = strRow.Substring(strRow.IndexOf("=") + 2)

                    If cmbDateFormat.Items.Contains(strValue) = True Then
                        cmbDateFormat.SelectedIndex = cmbDateFormat.Items.IndexOf(strValue)
                    Else
                        bError = True
                    End If
                End If
#End Region

#Region " Selected Decimal Separetor "
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                    strValue = strRow.Substring(strRow.IndexOf("=") + 2)

                    If strValue = "," Then
                        rbtComma.Checked = True
                    ElseIf strValue = "." Then
                        rbtDot.Checked = True
                    Else
                        bError = True
                    End If
                End If
#End Region

#Region " First record ignored "
                ' Skips the FirstRecord line.
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                End If
#End Region

#Region " Selected Date "
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                    strValue = strRow.Substring(strRow.IndexOf("=") + 2)
                    ' An "XX" prefix means the date was saved unset, so strData becomes dashes.
                    ' Substring(0, 2) throws on a value shorter than two characters, which sends
                    ' control to the Catch.
                    If strValue.Substring(0, 2) = "XX" Then
                        strData = "----------"
                        ' Index 13 of the language resource array is the label prefix; a language
                        ' value other than 0, 1 or 2 leaves lblDate unchanged.
                        Select Case language
                            Case 0 'Italy
                                lblDate.Text = ResItaliano(13) & strData
                            Case 1 'Uk
                                lblDate.Text = ResEnglish(13) & strData
                            Case 2 'Germany
                                lblDate.Text = ResGerman(13) & strData
                        End Select
                    Else
                        If strValue = "" Then
                            bError = True
                        Else
                            strData = strValue
                            Select Case language
                                Case 0 'Italy
                                    lblDate.Text = ResItaliano(13) & strData
                                Case 1 'Uk
                                    lblDate.Text = ResEnglish(13) & strData
                                Case 2 'Germany
                                    lblDate.Text = ResGerman(13) & strData
                            End Select

                        End If
                    End If
                End If
#End Region

#Region " Next SummerTime ignored "
                ' Skips the SummerTime line.
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                End If
#End Region

#Region " Single Phase "
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                    strValue = strRow.Substring(strRow.IndexOf("=") + 2)

                    If IsNumeric(strValue) Then
                        nMonoph = Val(strValue)
                    Else
                        bError = True
                    End If
                End If

                ' Clears the whole panel first, so after loading only the channels listed in the
                ' file are checked.
                If bError = False Then
                    For Each myCheckBox In pnlSinglePhase.Controls
                        myCheckBox.Checked = False
                    Next

                    For i = 0 To nMonoph - 1
                        strRow = myReadFile.ReadLine()
                        ' Start is just after "(" and length is Length - 5, because "ovs(" and ")"
                        ' add five characters: "ovs(12)" has length 7, "(" at 3, so Substring(4,
                        ' 2) gives "12". A number with no matching Tag checks nothing. A
                        ' non-numeric value sets bError but the loop still reads its remaining
                        ' lines.
                        strValue = strRow.Substring(strRow.IndexOf("(") + 1, strRow.Length - 5)
                        If IsNumeric(strValue) Then
                            nChannel = Val(strValue)

                            For Each myCheckBox In pnlSinglePhase.Controls
                                If myCheckBox.Tag = nChannel Then
                                    myCheckBox.Checked = True
                                End If
                            Next
                        Else
                            bError = True
                        End If
                    Next
                End If
#End Region

#Region " Three Phase "
                ' Same layout as the single-phase block: a count line, then that many "ovs(N)"
                ' lines.
                If bError = False Then
                    strRow = myReadFile.ReadLine()
                    strValue = strRow.Substring(strRow.IndexOf("=") + 2)

                    If IsNumeric(strValue) Then
                        nPolyph = Val(strValue)
                    Else
                        bError = True
                    End If
                End If

                If bError = False Then
                    For Each myCheckBox In pnlThreePhase.Controls
                        myCheckBox.Checked = False
                    Next

                    For i = 0 To nPolyph - 1
                        strRow = myReadFile.ReadLine()
                        strValue = strRow.Substring(strRow.IndexOf("(") + 1, strRow.Length - 5)
                        If IsNumeric(strValue) Then
                            nChannel = Val(strValue)

                            For Each myCheckBox In pnlThreePhase.Controls
                                If myCheckBox.Tag = nChannel Then
                                    myCheckBox.Checked = True
                                End If
                            Next
                        Else
                            bError = True
                        End If
                    Next

                End If
#End Region

                ' For the default file, any parse error replaces everything already applied with
                ' defaults. For a user-chosen file, the values applied before the error stay on
                ' the form.
                If bError = True Then
                    If withDefault Then
                        LoadDefualtValues()
                    Else
                        MsgBox("Error on file reading", MsgBoxStyle.Critical, "Error")
                    End If
                End If
                myReadFile.Close()

            Catch myError As Exception
                If myReadFile IsNot Nothing Then myReadFile.Close()
                If withDefault Then
                    LoadDefualtValues()
                Else
                    MsgBox("Error on file reading", MsgBoxStyle.Critical, "Error")
                End If
            End Try

            ' Runs after success and after failure alike, so any completed load attempt clears the
            ' change flag.
            SomethingChanged = False

        End If
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click

        OpenFile(False)
    End Sub
#End Region

    ''' <summary>
    ''' Order matters: the data path must be set before OpenFile(True) reads strDataFileName.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim positionBackslash As Integer

        ' Keeps the directory including its trailing backslash ("a\b\c" gives "a\b\"), then swaps
        ' in ConstFileName. With no backslash, LastIndexOf returns -1 and the path becomes empty,
        ' leaving just ConstFileName.
        positionBackslash = strDataFileName.LastIndexOf("\")
        strDataPathName = strDataFileName.Substring(0, positionBackslash + 1)
        strDataFileName = strDataPathName & ConstFileName

        ' The profile is loaded before config.ini is read, so OpenFile builds the date label with
        ' whatever value language holds at this moment.
        OpenFile(True)

        Try
            Using readerConfig As StreamReader = New StreamReader("config.ini")
                ' The line read from the file is converted on assignment. A missing file, or a
                ' value that cannot be converted, ends up in the Catch, which selects language 1.
                language = readerConfig.ReadLine
                changeLanguage()
            End Using
        Catch ex As Exception
            language = 1
            changeLanguage()
        End Try
    End Sub

    ''' <summary>
    ''' Sets the values used when the default profile cannot be read.
    ''' </summary>
    Private Sub LoadDefualtValues()

        'defualt Dimension
        cmbDimension.SelectedIndex = cmbDimension.Items.IndexOf("1G")

        'defualt Rate
        cmbRate.SelectedIndex = 3
        'defualt MeterType
        cmbMeterType.SelectedIndex = 0
        'defualt DateFormat
        cmbDateFormat.SelectedIndex = 0
        'defualt Decimal
        rbtComma.Checked = True

        'defualt Date
        lblDate.Text = "Set date time: ----------"

        Dim myCheckBox As CheckBox

        For Each myCheckBox In pnlSinglePhase.Controls
            myCheckBox.Checked = False
        Next

        ' Checks each box whose Tag appears in ovs_def_single; Exit For stops scanning the list at
        ' the first match for that box.
        For Each myCheckBox In pnlSinglePhase.Controls
            For Each i As Integer In ovs_def_single
                If myCheckBox.Tag = i Then
                    myCheckBox.Checked = True
                    Exit For
                End If
            Next
        Next

        For Each myCheckBox In pnlThreePhase.Controls
            myCheckBox.Checked = False
        Next

        ' Same as the single-phase defaults, using ovs_def_three for the three-phase panel.
        For Each myCheckBox In pnlThreePhase.Controls
            For Each i As Integer In ovs_def_three
                If myCheckBox.Tag = i Then
                    myCheckBox.Checked = True
                    Exit For
                End If
            Next
        Next

    End Sub

End Class
