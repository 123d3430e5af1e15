' Loads one vehicle model's calibration limits into the form's 32 INI_* integer fields and puts
' the form into its starting screen. Model_INI_Load looks for the named file beside the running
' assembly and parses it line by line. If the file is missing, it loads built-in defaults for that
' model and writes them to a new file. That new file uses the same layout the parser expects, so
' it is read back on the next call. Both branches use VB file number 2. StartApp resets the
' visible controls so the user can pick one of the first four models or go on to leveling
' calibration.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Calibration Routines "
    ''' <summary>
    ''' Fills the INI_* fields for the model file named in strModelINI, which is a bare file name
    ''' such as "model1.ini" with no folder. Values come from the file when it exists, otherwise
    ''' from the defaults below, which are then saved. Fields are never cleared first, so any field
    ''' the file does not mention keeps the value it already had, possibly from a previously loaded
    ''' model.
    ''' </summary>
    Private Sub Model_INI_Load(ByVal strModelINI As String)
        Dim intItemSpace As Integer
        Dim intItemLength As Integer
        Dim intItemValue As Integer
        Dim intSlashPos As Integer
        Dim strCurrentAppPath As String
        Dim strFileLine As String
        Dim strItemName As String
        Dim strModelINIPath As String
        ' Location is the full path of the running assembly file, including its file name, so the
        ' model file is always looked for next to the program rather than in the current working
        ' directory.
        strCurrentAppPath = Reflection.Assembly.GetExecutingAssembly.Location
        ' InStrRev returns the 1-based position of the last backslash, and Left keeps everything
        ' up to and including it. The folder therefore ends in "\" and the model file name can be
        ' appended directly with no separator.
        intSlashPos = InStrRev(strCurrentAppPath, "\")
        strCurrentAppPath = Strings.Left(strCurrentAppPath, intSlashPos)
        strModelINIPath = strCurrentAppPath

        ' Check if the selected model ini file exists First.
        ' Load the model ini file if it does exist.
        If Dir(strModelINIPath & strModelINI) = strModelINI Then
            ' Opens the file for reading on file number 2. That number must not already be open
            ' elsewhere when this runs, and the writing branch below reuses it.
            FileOpen(2, strModelINIPath & strModelINI, OpenMode.Input, OpenAccess.Read)
            ' Reads every line to the end. An empty file leaves every field at its previous value.
            Do While EOF(2) = False
                ' LineInput returns the whole raw line, including the double quotes that WriteLine
                ' put around each entry when the file was created. The offsets below depend on
                ' those quotes.
                strFileLine = LineInput(2)
                ' Total characters in the line, quotes included. This is used to work out how long
                ' the value part is.
                intItemLength = Len(strFileLine)
                ' Gives the 1-based position of the first "=". A line without "=" gives 0, so
                ' every line must hold a name and value in the quoted layout for the Mid calls to
                ' get valid lengths.
                intItemSpace = InStr(strFileLine, "=")
                ' Skips the opening quote at position 1 and the space before "=". For the line
                ' "INI_OFR_LF = 10000" in quotes, "=" is at 13, so Mid starts at 2 and takes 13 -
                ' 3 = 10 characters, giving INI_OFR_LF.
                strItemName = Mid(strFileLine, 2, intItemSpace - 3)
                ' Starts two characters after "=" to skip "= " and drops the closing quote. In the
                ' same 20-character example the value starts at 15 and is 20 - 13 - 2 = 5
                ' characters long, giving "10000". The text must convert with CInt or the load
                ' fails.
                intItemValue = CInt(Mid(strFileLine, intItemSpace + 2, intItemLength - intItemSpace - 2))
                ' Names with no matching Case are ignored, lines may come in any order, and if a
                ' name appears twice the later line wins.
                Select Case strItemName
                    Case "INI_OFR_LF"
                        INI_OFR_LF = intItemValue
                    Case "INI_OFR_RF"
                        INI_OFR_RF = intItemValue
                    Case "INI_OFR_LR"
                        INI_OFR_LR = intItemValue
                    Case "INI_OFR_RR"
                        INI_OFR_RR = intItemValue
                    Case "INI_ACC_LF"
                        INI_ACC_LF = intItemValue
                    Case "INI_ACC_RF"
                        INI_ACC_RF = intItemValue
                    Case "INI_ACC_LR"
                        INI_ACC_LR = intItemValue
                    Case "INI_ACC_RR"
                        INI_ACC_RR = intItemValue
                    Case "INI_MIN_LF"
                        INI_MIN_LF = intItemValue
                    Case "INI_MIN_RF"
                        INI_MIN_RF = intItemValue
                    Case "INI_MIN_LR"
                        INI_MIN_LR = intItemValue
                    Case "INI_MIN_RR"
                        INI_MIN_RR = intItemValue
                    Case "INI_MAX_LF"
                        INI_MAX_LF = intItemValue
                    Case "INI_MAX_RF"
                        INI_MAX_RF = intItemValue
                    Case "INI_MAX_LR"
                        INI_MAX_LR = intItemValue
                    Case "INI_MAX_RR"
                        INI_MAX_RR = intItemValue
                    Case "INI_STAT_LF"
                        INI_STAT_LF = intItemValue
                    Case "INI_STAT_RF"
                        INI_STAT_RF = intItemValue
                    Case "INI_STAT_LR"
                        INI_STAT_LR = intItemValue
                    Case "INI_STAT_RR"
                        INI_STAT_RR = intItemValue
                    Case "INI_DYNA_LF"
                        INI_DYNA_LF = intItemValue
                    Case "INI_DYNA_RF"
                        INI_DYNA_RF = intItemValue
                    Case "INI_DYNA_LR"
                        INI_DYNA_LR = intItemValue
                    Case "INI_DYNA_RR"
                        INI_DYNA_RR = intItemValue
                    Case "INI_MIN_RIDE_LF"
                        INI_MIN_RIDE_LF = intItemValue
                    Case "INI_MIN_RIDE_RF"
                        INI_MIN_RIDE_RF = intItemValue
                    Case "INI_MIN_RIDE_LR"
                        INI_MIN_RIDE_LR = intItemValue
                    Case "INI_MIN_RIDE_RR"
                        INI_MIN_RIDE_RR = intItemValue
                    Case "INI_MAX_RIDE_LF"
                        INI_MAX_RIDE_LF = intItemValue
                    Case "INI_MAX_RIDE_RF"
                        INI_MAX_RIDE_RF = intItemValue
                    Case "INI_MAX_RIDE_LR"
                        INI_MAX_RIDE_LR = intItemValue
                    Case "INI_MAX_RIDE_RR"
                        INI_MAX_RIDE_RR = intItemValue
                End Select
            Loop
            ' Releases file number 2 so the next load, or the writing branch on a later call, can
            ' open it again.
            FileClose(2)
        Else
            ' no file exists load defaults and create file.
            Select Case strModelINI
                ' Each recognised model name has its own full set of 32 defaults. The eight cases
                ' currently assign identical numbers, so one model's defaults can be changed
                ' without affecting the others. Any other file name matches no case: the fields
                ' keep their current values, and those values are still written out below under
                ' that name.
                Case "model1.ini"
                    INI_OFR_LF = 10000
                    INI_OFR_RF = 10000
                    INI_OFR_LR = 10000
                    INI_OFR_RR = 10000
                    INI_ACC_LF = 10000
                    INI_ACC_RF = 10000
                    INI_ACC_LR = 10000
                    INI_ACC_RR = 10000
                    INI_MIN_LF = 20000
                    INI_MIN_RF = 20000
                    INI_MIN_LR = 20000
                    INI_MIN_RR = 20000
                    INI_MAX_LF = 20000
                    INI_MAX_RF = 20000
                    INI_MAX_LR = 20000
                    INI_MAX_RR = 20000
                    INI_STAT_LF = 2000
                    INI_STAT_RF = 2000
                    INI_STAT_LR = 600
                    INI_STAT_RR = 600
                    INI_DYNA_LF = 4000
                    INI_DYNA_RF = 4000
                    INI_DYNA_LR = 2000
                    INI_DYNA_RR = 2000
                    INI_MIN_RIDE_LF = 25000
                    INI_MIN_RIDE_RF = 25000
                    INI_MIN_RIDE_LR = 25000
                    INI_MIN_RIDE_RR = 25000
                    INI_MAX_RIDE_LF = 35000
                    INI_MAX_RIDE_RF = 35000
                    INI_MAX_RIDE_LR = 35000
                    INI_MAX_RIDE_RR = 35000
                Case "model2.ini"
                    INI_OFR_LF = 10000
                    INI_OFR_RF = 10000
                    INI_OFR_LR = 10000
                    INI_OFR_RR = 10000
                    INI_ACC_LF = 10000
                    INI_ACC_RF = 10000
                    INI_ACC_LR = 10000
                    INI_ACC_RR = 10000
                    INI_MIN_LF = 20000
                    INI_MIN_RF = 20000
                    INI_MIN_LR = 20000
                    INI_MIN_RR = 20000
                    INI_MAX_LF = 20000
                    INI_MAX_RF = 20000
                    INI_MAX_LR = 20000
                    INI_MAX_RR = 20000
                    INI_STAT_LF = 2000
                    INI_STAT_RF = 2000
                    INI_STAT_LR = 600
                    INI_STAT_RR = 600
                    INI_DYNA_LF = 4000
                    INI_DYNA_RF = 4000
                    INI_DYNA_LR = 2000
                    INI_DYNA_RR = 2000
                    INI_MIN_RIDE_LF = 25000
                    INI_MIN_RIDE_RF = 25000
                    INI_MIN_RIDE_LR = 25000
                    INI_MIN_RIDE_RR = 25000
                    INI_MAX_RIDE_LF = 35000
                    INI_MAX_RIDE_RF = 35000
                    INI_MAX_RIDE_LR = 35000
                    INI_MAX_RIDE_RR = 35000
                Case "model3.ini"
                    INI_OFR_LF = 10000
                    INI_OFR_RF = 10000
                    INI_OFR_LR = 10000
                    INI_OFR_RR = 10000
                    INI_ACC_LF = 10000
                    INI_ACC_RF = 10000
                    INI_ACC_LR = 10000
                    INI_ACC_RR = 10000
                    INI_MIN_LF = 20000
                    INI_MIN_RF = 20000
                    INI_MIN_LR = 20000
                    INI_MIN_RR = 20000
                    INI_MAX_LF = 20000
                    INI_MAX_RF = 20000
                    INI_MAX_LR = 20000
                    INI_MAX_RR = 20000
                    INI_STAT_LF = 2000
                    INI_STAT_RF = 2000
                    INI_STAT_LR = 600
                    INI_STAT_RR = 600
                    INI_DYNA_LF = 4000
                    INI_DYNA_RF = 4000
                    INI_DYNA_LR = 2000
                    INI_DYNA_RR = 2000
                    INI_MIN_RIDE_LF = 25000
                    INI_MIN_RIDE_RF = 25000
                    INI_MIN_RIDE_LR = 25000
                    INI_MIN_RIDE_RR = 25000
                    INI_MAX_RIDE_LF = 35000
                    INI_MAX_RIDE_RF = 35000
                    INI_MAX_RIDE_LR = 35000
                    INI_MAX_RIDE_RR = 35000
                Case "model4.ini"
                    INI_OFR_LF = 10000
                    INI_OFR_RF = 10000
                    INI_OFR_LR = 10000
                    INI_OFR_RR = 10000
                    INI_ACC_LF = 10000
                    INI_ACC_RF = 10000
                    INI_ACC_LR = 10000
                    INI_ACC_RR = 10000
                    INI_MIN_LF = 20000
                    INI_MIN_RF = 20000
                    INI_MIN_LR = 20000
                    INI_MIN_RR = 20000
                    INI_MAX_LF = 20000
                    INI_MAX_RF = 20000
                    INI_MAX_LR = 20000
                    INI_MAX_RR = 20000
                    INI_STAT_LF = 2000
                    INI_STAT_RF = 2000
                    INI_STAT_LR = 600
                    INI_STAT_RR = 600
                    INI_DYNA_LF = 4000
                    INI_DYNA_RF = 4000
                    INI_DYNA_LR = 2000
                    INI_DYNA_RR = 2000
                    INI_MIN_RIDE_LF = 25000
                    INI_MIN_RIDE_RF = 25000
                    INI_MIN_RIDE_LR = 25000
                    INI_MIN_RIDE_RR = 25000
                    INI_MAX_RIDE_LF = 35000
                    INI_MAX_RIDE_RF = 35000
                    INI_MAX_RIDE_LR = 35000
                    INI_MAX_RIDE_RR = 35000
                Case "model5.ini"
                    INI_OFR_LF = 10000
                    INI_OFR_RF = 10000
                    INI_OFR_LR = 10000
                    INI_OFR_RR = 10000
                    INI_ACC_LF = 10000
                    INI_ACC_RF = 10000
                    INI_ACC_LR = 10000
                    INI_ACC_RR = 10000
                    INI_MIN_LF = 20000
                    INI_MIN_RF = 20000
                    INI_MIN_LR = 20000
                    INI_MIN_RR = 20000
                    INI_MAX_LF = 20000
                    INI_MAX_RF = 20000
                    INI_MAX_LR = 20000
                    INI_MAX_RR = 20000
                    INI_STAT_LF = 2000
                    INI_STAT_RF = 2000
                    INI_STAT_LR = 600
                    INI_STAT_RR = 600
                    INI_DYNA_LF = 4000
                    INI_DYNA_RF = 4000
                    INI_DYNA_LR = 2000
                    INI_DYNA_RR = 2000
                    INI_MIN_RIDE_LF = 25000
                    INI_MIN_RIDE_RF = 25000
                    INI_MIN_RIDE_LR = 25000
                    INI_MIN_RIDE_RR = 25000
                    INI_MAX_RIDE_LF = 35000
                    INI_MAX_RIDE_RF = 35000
                    INI_MAX_RIDE_LR = 35000
                    INI_MAX_RIDE_RR = 35000
                Case "model6.ini"
                    INI_OFR_LF = 10000
                    INI_OFR_RF = 10000
                    INI_OFR_LR = 10000
                    INI_OFR_RR = 10000
                    INI_ACC_LF = 10000
                    INI_ACC_RF = 10000
                    INI_ACC_LR = 10000
                    INI_ACC_RR = 10000
                    INI_MIN_LF = 20000
                    INI_MIN_RF = 20000
                    INI_MIN_LR = 20000
                    INI_MIN_RR = 20000
                    INI_MAX_LF = 20000
                    INI_MAX_RF = 20000
                    INI_MAX_LR = 20000
                    INI_MAX_RR = 20000
                    INI_STAT_LF = 2000
                    INI_STAT_RF = 2000
                    INI_STAT_LR = 600
                    INI_STAT_RR = 600
                    INI_DYNA_LF = 4000
                    INI_DYNA_RF = 4000
                    INI_DYNA_LR = 2000
                    INI_DYNA_RR = 2000
                    INI_MIN_RIDE_LF = 25000
                    INI_MIN_RIDE_RF = 25000
                    INI_MIN_RIDE_LR = 25000
                    INI_MIN_RIDE_RR = 25000
                    INI_MAX_RIDE_LF = 35000
                    INI_MAX_RIDE_RF = 35000
                    INI_MAX_RIDE_LR = 35000
                    INI_MAX_RIDE_RR = 35000
                Case "model7.ini"
                    INI_OFR_LF = 10000
                    INI_OFR_RF = 10000
                    INI_OFR_LR = 10000
                    INI_OFR_RR = 10000
                    INI_ACC_LF = 10000
                    INI_ACC_RF = 10000
                    INI_ACC_LR = 10000
                    INI_ACC_RR = 10000
                    INI_MIN_LF = 20000
                    INI_MIN_RF = 20000
                    INI_MIN_LR = 20000
                    INI_MIN_RR = 20000
                    INI_MAX_LF = 20000
                    INI_MAX_RF = 20000
                    INI_MAX_LR = 20000
                    INI_MAX_RR = 20000
                    INI_STAT_LF = 2000
                    INI_STAT_RF = 2000
                    INI_STAT_LR = 600
                    INI_STAT_RR = 600
                    INI_DYNA_LF = 4000
                    INI_DYNA_RF = 4000
                    INI_DYNA_LR = 2000
                    INI_DYNA_RR = 2000
                    INI_MIN_RIDE_LF = 25000
                    INI_MIN_RIDE_RF = 25000
                    INI_MIN_RIDE_LR = 25000
                    INI_MIN_RIDE_RR = 25000
                    INI_MAX_RIDE_LF = 35000
                    INI_MAX_RIDE_RF = 35000
                    INI_MAX_RIDE_LR = 35000
                    INI_MAX_RIDE_RR = 35000
                Case "model8.ini"
                    INI_OFR_LF = 10000
                    INI_OFR_RF = 10000
                    INI_OFR_LR = 10000
                    INI_OFR_RR = 10000
                    INI_ACC_LF = 10000
                    INI_ACC_RF = 10000
                    INI_ACC_LR = 10000
                    INI_ACC_RR = 10000
                    INI_MIN_LF = 20000
                    INI_MIN_RF = 20000
                    INI_MIN_LR = 20000
                    INI_MIN_RR = 20000
                    INI_MAX_LF = 20000
                    INI_MAX_RF = 20000
                    INI_MAX_LR = 20000
                    INI_MAX_RR = 20000
                    INI_STAT_LF = 2000
                    INI_STAT_RF = 2000
                    INI_STAT_LR = 600
                    INI_STAT_RR = 600
                    INI_DYNA_LF = 4000
                    INI_DYNA_RF = 4000
                    INI_DYNA_LR = 2000
                    INI_DYNA_RR = 2000
                    INI_MIN_RIDE_LF = 25000
                    INI_MIN_RIDE_RF = 25000
                    INI_MIN_RIDE_LR = 25000
                    INI_MIN_RIDE_RR = 25000
                    INI_MAX_RIDE_LF = 35000
                    INI_MAX_RIDE_RF = 35000
                    INI_MAX_RIDE_LR = 35000
                    INI_MAX_RIDE_RR = 35000
            End Select
            ' Save the Defaults in the Model INI file
            FileOpen(2, strModelINIPath & strModelINI, OpenMode.Output, OpenAccess.Write)
            ' WriteLine surrounds the string with double quotes and ends the line. That gives
            ' exactly the quote, name, " = ", value, quote layout whose offsets the reading branch
            ' relies on. If this format changes, the Mid arithmetic above must change with it. The
            ' order of these lines does not matter to the reader.
            WriteLine(2, "INI_OFR_LF = " & INI_OFR_LF)
            WriteLine(2, "INI_OFR_RF = " & INI_OFR_RF)
            WriteLine(2, "INI_OFR_LR = " & INI_OFR_LR)
            WriteLine(2, "INI_OFR_RR = " & INI_OFR_RR)
            WriteLine(2, "INI_ACC_LF = " & INI_ACC_LF)
            WriteLine(2, "INI_ACC_RF = " & INI_ACC_RF)
            WriteLine(2, "INI_ACC_LR = " & INI_ACC_LR)
            WriteLine(2, "INI_ACC_RR = " & INI_ACC_RR)
            WriteLine(2, "INI_MIN_LF = " & INI_MIN_LF)
            WriteLine(2, "INI_MIN_RF = " & INI_MIN_RF)
            WriteLine(2, "INI_MIN_LR = " & INI_MIN_LR)
            WriteLine(2, "INI_MIN_RR = " & INI_MIN_RR)
            WriteLine(2, "INI_MAX_LF = " & INI_MAX_LF)
            WriteLine(2, "INI_MAX_RF = " & INI_MAX_RF)
            WriteLine(2, "INI_MAX_LR = " & INI_MAX_LR)
            WriteLine(2, "INI_MAX_RR = " & INI_MAX_RR)
            WriteLine(2, "INI_STAT_LF = " & INI_STAT_LF)
            WriteLine(2, "INI_STAT_RF = " & INI_STAT_RF)
            WriteLine(2, "INI_STAT_LR = " & INI_STAT_LR)
            WriteLine(2, "INI_STAT_RR = " & INI_STAT_RR)
            WriteLine(2, "INI_DYNA_LF = " & INI_DYNA_LF)
            WriteLine(2, "INI_DYNA_RF = " & INI_DYNA_RF)
            WriteLine(2, "INI_DYNA_LR = " & INI_DYNA_LR)
            WriteLine(2, "INI_DYNA_RR = " & INI_DYNA_RR)
            WriteLine(2, "INI_MIN_RIDE_LF = " & INI_MIN_RIDE_LF)
            WriteLine(2, "INI_MIN_RIDE_RF = " & INI_MIN_RIDE_RF)
            WriteLine(2, "INI_MIN_RIDE_LR = " & INI_MIN_RIDE_LR)
            WriteLine(2, "INI_MIN_RIDE_RR = " & INI_MIN_RIDE_RR)
            WriteLine(2, "INI_MAX_RIDE_LF = " & INI_MAX_RIDE_LF)
            WriteLine(2, "INI_MAX_RIDE_RF = " & INI_MAX_RIDE_RF)
            WriteLine(2, "INI_MAX_RIDE_LR = " & INI_MAX_RIDE_LR)
            WriteLine(2, "INI_MAX_RIDE_RR = " & INI_MAX_RIDE_RR)
            ' Closing here flushes the new file to disk so a later call finds it through Dir and
            ' takes the reading branch instead of rewriting the defaults.
            FileClose(2)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Returns the form to its opening state, showing the logo and help page and letting the user
    ''' choose a model. It only changes control properties and loads no calibration data itself.
    ''' </summary>
    Private Sub StartApp()
        ' The logo takes the place of the readings panel, which is hidden so no measurements show
        ' before a model is chosen.
        picLogo.Visible = True
        pnlReadings.Visible = False
        ' The help page file name is appended straight onto strHelpPath, so that path needs its
        ' trailing separator already in place.
        webBrowser.Navigate(strHelpPath & "StartApp0.htm")
        ' Tells the user the two ways forward from this screen: pick a model and press Next, or go
        ' to horizon leveling calibration alone.
        lblProcedure.Text = "Select a model and click Next to start a new unit, Or Calibrate Horizon Leveling Only."
        ' Only model buttons 1 to 4 are both shown and enabled, so only those four can be picked
        ' on this screen.
        btnRadioModel1.Enabled = True
        btnRadioModel1.Visible = True
        btnRadioModel2.Enabled = True
        btnRadioModel2.Visible = True
        btnRadioModel3.Enabled = True
        btnRadioModel3.Visible = True
        btnRadioModel4.Enabled = True
        btnRadioModel4.Visible = True
        ' Buttons 5 to 8 are hidden and disabled even though Model_INI_Load has default cases for
        ' model5 to model8, so those files are not offered from here.
        btnRadioModel5.Enabled = False
        btnRadioModel5.Visible = False
        btnRadioModel6.Enabled = False
        btnRadioModel6.Visible = False
        btnRadioModel7.Enabled = False
        btnRadioModel7.Visible = False
        btnRadioModel8.Enabled = False
        btnRadioModel8.Visible = False
        ' Next and Quit are both shown and enabled so the user can go forward once a model is
        ' chosen, or leave.
        btnStartApp_Next.Visible = True
        btnStartApp_Quit.Visible = True
        btnStartApp_Next.Enabled = True
        btnStartApp_Quit.Enabled = True
    End Sub
End Class
