' Holds application-wide state: the CG instance, the data set and its views, form references, unit
' properties and flags. It handles CG's events by updating the status label, the progress bar and
' the progress form, and it keeps every status line in StatusTextFull for the error log. Paired
' Format/Parse routines scale values between stored and displayed units for data binding. Settings
' files are saved from an XmlDataDocument built over CG's settings data set, and they are loaded
' by filling a new dsGenius that then replaces that set.
Option Explicit On

Imports System.IO
Imports WelvoTix


Module mdGlobals
    Public NonUserClose As Boolean
    Public WithEvents CG As CommsGenius
    ''' <summary>
    ''' Both SaveCalData and LoadCalFile build a new document here, and LoadCalFile clears it once
    ''' loading is done.
    ''' </summary>
    Private SAVE_DATA_DOCUMENT As System.Xml.XmlDataDocument
    Public GENIUS_DATA As New dsGenius
    Public ConfigurationDataValid As Boolean = False

    Public VOLTS_PER_CELL As Decimal = 2.25
    Public CURRENT_LIMIT As Decimal = 1.1
    Public MODEL_NUMBER_LENGTH As Integer = 13
    Public VAC_MULT As Double = 1
    Public VDC_MULT As Double = 1
    Public IDC_MULT As Double = 1
    Public RCB2_MULT As Double = 1
    Public StopEvaluations As Boolean = False
    Public ScanComPorts As Boolean = False
    Public CommsGeniusSetupFileExtension As String = "cgs"
    Public ApplicationTitle As String = Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
    Public SavePrompt As Boolean = False
    Public WritePCsystemTime As Boolean = True
    Public SettingsFilename As String = ""
    Public OperatingModeOpen As Boolean = False
    Public SpinLock As Boolean = False
    Public FormCollection As New Collection
    ''' <summary>
    ''' GetUpperBound(0) of the value array is the member count minus one, so FormEnum's 12 members
    ''' (None through fmDownloadChargerData) give 11, which is also the largest value.
    ''' </summary>
    Public MAX_FORM_COUNT As Integer = System.Enum.GetValues(GetType(FormEnum)).GetUpperBound(0)
    ''' <summary>
    ''' Runs on each CG.CommStatusChanged. The label and the bar are skipped while unassigned, but
    ''' the text is always appended to StatusTextFull, which CommError writes to the error log.
    ''' </summary>
    Private Sub SetProgressInfo() Handles CG.CommStatusChanged
        If Not StatusText Is Nothing Then
            StatusText.Text = CG.StatusText
        End If

        If Not StatusBar Is Nothing Then
            StatusBar.Value = CG.StatusPercent
        End If

        StatusTextFull = StatusTextFull & CG.StatusText & vbNewLine

        If (Not COMM_PROGRESS_FORM Is Nothing) AndAlso COMM_PROGRESS_FORM.Visible Then
            COMM_PROGRESS_FORM.UpdateProgress(CG.StatusText, CG.StatusPercent)
        End If

        ' DoEvents processes pending window messages so the label, bar and progress form repaint
        ' during a long exchange; it also lets other UI events run inside this handler.
        Application.DoEvents()
    End Sub
    Private Sub SetMinMaxRanges() Handles CG.MinMaxRangesUpdated
        MAIN_FORM.SetRevertOptions()
    End Sub
    ''' <summary>
    ''' Acts only when MAIN_FORM is set. It reshows the progress form only if one already exists,
    ''' never creating one, and it logs the whole accumulated StatusTextFull rather than just the
    ''' last line.
    ''' </summary>
    Private Sub CommError() Handles CG.CommError
        If Not MAIN_FORM Is Nothing Then
            ShowExistingCommProgressForm()

            CG.WriteErrorLog("CommError", StatusTextFull)
        End If
    End Sub
    ''' <summary>
    ''' Burn start and end are forwarded only while SetForm is assigned; otherwise they are ignored.
    ''' </summary>
    Public Sub BurnStart() Handles CG.CodeBurnStart
        If SetForm IsNot Nothing Then SetForm.BurnStart()
    End Sub
    Public Sub BurnEnd() Handles CG.CodeBurnEnd
        If SetForm IsNot Nothing Then SetForm.BurnEnd()
    End Sub
    ''' <summary>
    ''' fmTempCompSystem.BindControls binds its controls to dvSystemData, so those controls read and
    ''' write whatever view is assigned here when binding happens.
    ''' </summary>
    Public dvSystemData As DataView
    Public dvCharger1 As DataView
    Public dvCharger2 As DataView

    ''' <summary>
    ''' A missing or disposed form is replaced first, so even a call with Visible False leaves a
    ''' live, hidden instance. Show and Refresh run only when the form is not yet visible, and
    ''' Refresh paints it at once.
    ''' </summary>
    Public Sub ShowCommProgressForm(Optional Visible As Boolean = True)
        If COMM_PROGRESS_FORM Is Nothing OrElse COMM_PROGRESS_FORM.IsDisposed Then
            COMM_PROGRESS_FORM = New fmCommProgress
        End If

        If Visible Then
            If COMM_PROGRESS_FORM.Visible = False Then
                COMM_PROGRESS_FORM.Show()
                COMM_PROGRESS_FORM.Refresh()
            End If
        Else : COMM_PROGRESS_FORM.Hide()
        End If


    End Sub
    ''' <summary>
    ''' Unlike ShowCommProgressForm, this never creates a form; it does nothing when there is none
    ''' or the form was disposed.
    ''' </summary>
    Public Sub ShowExistingCommProgressForm()
        If (Not COMM_PROGRESS_FORM Is Nothing) AndAlso COMM_PROGRESS_FORM.IsDisposed = False Then
            COMM_PROGRESS_FORM.Show()
            COMM_PROGRESS_FORM.BringToFront()
        End If
    End Sub
    ''' <summary>
    ''' Setting the field to Nothing after Dispose makes the next ShowCommProgressForm build a new
    ''' form instead of reusing the disposed one.
    ''' </summary>
    Public Sub CloseCommProgressForm()
        If (Not COMM_PROGRESS_FORM Is Nothing) AndAlso COMM_PROGRESS_FORM.IsDisposed = False Then

            COMM_PROGRESS_FORM.Hide()
            COMM_PROGRESS_FORM.Close()
            COMM_PROGRESS_FORM.Dispose()
            COMM_PROGRESS_FORM = Nothing
        End If

    End Sub

    Public COMM_PROGRESS_FORM As fmCommProgress
    Public ComPortName As String
    Public BaudRate As Integer
    Public StatusBar As ToolStripProgressBar
    Public StatusText As ToolStripStatusLabel
    Public StatusBar2 As ToolStripProgressBar
    Public StatusTextFull As String
    Public MAIN_FORM As GeniusMain
    Public SetForm As fmSettings
    Public QuickStartForm As fmQuickStart
    Public FormTemplate As SettingsTemplate
    Public SystemRecord As dsGenius.SystemDataRow
    Public Charger1Record As dsGenius.ChargersRow
    Public Charger2Record As dsGenius.ChargersRow
    Public NetworkProtocol As Integer
    Public ShowCommWindow As Boolean
    Public SystemGUID As Guid

    Public UNIT_MODEL_NUMBER As String
    Public UNIT_SERIAL_NUMBER As String
    Public UNIT_SERIES As String
    Public UNIT_RATED_VDC As String
    Public UNIT_RATED_ADC As String
    Public UNIT_INPUT_CODE As String
    Public UNIT_AGENCY_APPROVAL As String
    Public UNIT_XFMR_GRADE As String
    Public UNIT_CB1_KAIC_ARRESTOR As String
    Public UNIT_RIPPLE_DIODES As String
    Public UNIT_ALARM_RELAYS As String
    Public UNIT_CELL_COUNT As Integer
    Public UNIT_MON_CRTL_GAIN_RATIO As Double
    Public UNIT_AC_RATING As Integer
    Public UNIT_RESISTANCE_CB2 As Integer
    Public UNIT_VOLTS_PER_CELL As Double
    Public UNIT_TRIM_A As Integer
    Public UNIT_TRIM_B As Integer
    Public UNIT_BATTERY_TYPE As Integer
    Public UNIT_VOLTAGE_DAC_GAIN As Integer
    Public UNIT_VOLTAGE_MON_GAIN As Integer
    Public UNIT_VOLTAGE_CONTROL_GAIN As Integer
    Public UNIT_VOLTAGE_ALARM_GAIN As Integer
    Public UNIT_CURRENT_MON_GAIN As Integer
    Public UNIT_CURRENT_CONTROL_GAIN As Integer
    ''' <summary>
    ''' With UserPaint set, OnPaint replaces the normal drawing: the text is drawn at the top-left
    ''' corner in ForeColor with the control's font, and the brush is disposed after each paint.
    ''' </summary>
    Public Class MyTextBox
        Inherits TextBox

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            Dim b As New SolidBrush(Me.ForeColor)
            ' Draw the string on the Form using the brush.
            e.Graphics.DrawString(Me.Text, Me.Font, b, 0, 0)
            b.Dispose()
        End Sub

        Public Sub New()

            SetStyle(ControlStyles.UserPaint, True)

        End Sub

    End Class
    ''' <summary>
    ''' OnPaint is overridden with an empty body, and the constructor clears the Selectable style.
    ''' </summary>
    Public Class MyListBox
        Inherits ListBox

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        End Sub

        Public Sub New()

            SetStyle(ControlStyles.Selectable, False)

        End Sub

    End Class
    ''' <summary>
    ''' When the value is exactly 51, painting replaces the shown text with Disabled; any other
    ''' value keeps its number.
    ''' </summary>
    Public Class MySpinBox
        Inherits NumericUpDown

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            If Me.Value = 51 Then
                Me.Text = "Disabled"
            End If
        End Sub

        Public Sub New()

            SetStyle(ControlStyles.UserPaint, True)

        End Sub

    End Class
    ''' <summary>
    ''' Main appends one entry to log.txt, which is resolved against the current working directory.
    ''' It closes the writer, then reopens the file and echoes every line to the console.
    ''' </summary>
    Public Class DirAppend
        Public Shared Sub Main(ByVal Txt As String)
            Dim r As StreamReader
            Dim w As StreamWriter = File.AppendText("log.txt")
            Log(Txt, w)
            w.Close()

            r = File.OpenText("log.txt")
            DumpLog(r)
        End Sub

        ''' <summary>
        ''' Each entry starts on a new line with Log Entry and the long time and date, then puts the
        ''' message on its own line after two spaces and a colon. Flush pushes the entry out before
        ''' the caller closes the writer.
        ''' </summary>
        Public Shared Sub Log(ByVal logMessage As String, ByVal w As TextWriter)
            w.Write(ControlChars.CrLf & "Log Entry : ")
            w.WriteLine("{0} {1}", DateTime.Now.ToLongTimeString(), DateTime.Now.ToLongDateString())
            w.WriteLine("  :{0}", logMessage)
            w.Flush()
        End Sub

        ''' <summary>
        ''' Reads until ReadLine returns Nothing at the end of the file, then closes the reader it
        ''' was given.
        ''' </summary>
        Public Shared Sub DumpLog(ByVal r As StreamReader)
            Dim line As String
            line = r.ReadLine()
            While Not line Is Nothing
                Console.WriteLine(line)
                line = r.ReadLine()
            End While
            r.Close()
        End Sub
    End Class
    ''' <summary>
    ''' Binding converters: Format runs from data to control, Parse from control to data, and each
    ''' pair must stay exact inverses or values drift on a round trip. Format1K shows a stored 1500
    ''' as 1.5; Parse1k stores 1.5 as 1500. A Format result must be of DesiredType: Mono's binding
    ''' otherwise shows the stored value unscaled.
    ''' </summary>
    Public Sub Parse1k(sender As Object, e As ConvertEventArgs)
        e.Value = e.Value * 1000

    End Sub
    Public Sub Format1K(sender As Object, e As ConvertEventArgs)
        e.Value = Convert.ChangeType(e.Value / 1000, e.DesiredType)

    End Sub
    ''' <summary>
    ''' The same pattern with 10,000: a stored 12500 shows as 1.25.
    ''' </summary>
    Public Sub Parse10k(sender As Object, e As ConvertEventArgs)
        e.Value = e.Value * 10000

    End Sub
    Public Sub Format10K(sender As Object, e As ConvertEventArgs)
        e.Value = Convert.ChangeType(e.Value / 10000, e.DesiredType)

    End Sub
    ''' <summary>
    ''' The divisor is negative, so display and storage have opposite signs: a stored -250 shows as
    ''' 2.5, and 2.5 parses to -250.
    ''' </summary>
    Public Sub ParseN100(sender As Object, e As ConvertEventArgs)
        e.Value = e.Value * (-100)

    End Sub
    Public Sub FormatN100(sender As Object, e As ConvertEventArgs)
        e.Value = Convert.ChangeType(e.Value / (-100), e.DesiredType)

    End Sub
    Public Sub Parse100(sender As Object, e As ConvertEventArgs)
        e.Value = e.Value * 100

    End Sub
    Public Sub Format100(sender As Object, e As ConvertEventArgs)
        e.Value = Convert.ChangeType(e.Value / 100, e.DesiredType)


    End Sub
    Public Sub Parse10(sender As Object, e As ConvertEventArgs)
        e.Value = e.Value * 10

    End Sub
    ''' <summary>
    ''' A stored 215 shows as 21.5, and Parse10 turns 21.5 back into 215.
    ''' </summary>
    Public Sub Format10(sender As Object, e As ConvertEventArgs)
        e.Value = Convert.ChangeType(e.Value / 10, e.DesiredType)

    End Sub
    ''' <summary>
    ''' This is the reverse of Parse10/Format10: the display is ten times the stored value, so a
    ''' stored 5 shows as 50 and 50 is stored as 5.
    ''' </summary>
    Public Sub Parse10L(sender As Object, e As ConvertEventArgs)
        e.Value = e.Value / 10

    End Sub
    Public Sub Format10L(sender As Object, e As ConvertEventArgs)
        e.Value = Convert.ChangeType(e.Value * 10, e.DesiredType)

    End Sub
    ''' <summary>
    ''' Offsets by one: a displayed 0 is stored as 1, and FormatGroundSelmeza shows a stored 1 as 0.
    ''' </summary>
    Public Sub ParseGroundSelmeza(sender As Object, e As ConvertEventArgs)
        e.Value = e.Value + 1

    End Sub
    Public Sub FormatGroundSelmeza(sender As Object, e As ConvertEventArgs)
        e.Value = e.Value - 1
    End Sub

    ''' <summary>
    ''' Cancelling does nothing. The filter lists only files with CG's firmware extension, and only
    ''' a confirmed path reaches CG.CodeBurn.
    ''' </summary>
    Public Sub BurnCode()
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.InitialDirectory = "c:\"
        openFileDialog1.Filter = "Software Comms Genius Files (*." & CG.CommsGeniusFirmwareExtension & ")|*." & CG.CommsGeniusFirmwareExtension
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            CG.CodeBurn(openFileDialog1.FileName)
        End If

    End Sub

    Public Enum FormEnum
        None = 0
        fmClock = 1
        fmOperatingMode = 2
        fmMeters = 3
        fmSystemEqualize = 4
        fmSystemOutput = 5
        fmAlarmStatus = 6
        fmBatteryCheck = 7
        fmTempCompSystem = 8
        fmCommunication = 9
        fmChargerConfiguration = 10
        fmDownloadChargerData = 11
    End Enum


    ''' <summary>
    ''' Underscores in member names become spaces. The current members have none, so fmClock yields
    ''' fmClock unchanged.
    ''' </summary>
    Public Function GetFormName(ByVal FormNum As FormEnum) As String
        Return System.Enum.GetName(GetType(FormEnum), FormNum).Replace("_", " ")

    End Function
    Public Function GetFormObject(ByVal FormNum As FormEnum) As String
        ' Yields a full type name such as "BelnoRa.fmClock", so enum members must keep the exact
        ' form class names.
        Return "BelnoRa." & System.Enum.GetName(GetType(FormEnum), FormNum)

    End Function

    ''' <summary>
    ''' A space goes before each character after the first whose code is 90 or below, which covers
    ''' capitals as well as digits and most punctuation: SystemEqualize becomes System Equalize, and
    ''' Cell2 becomes Cell 2. An empty string returns empty.
    ''' </summary>
    Public Function TitleSpaces(ByVal Text As String) As String
        Dim ReturnString As String = ""
        For I As Integer = 0 To Text.Length - 1
            If I > 0 And Asc(Text.Substring(I, 1)) <= 90 Then
                ReturnString = ReturnString + " " + Text.Substring(I, 1)
            Else : ReturnString = ReturnString + Text.Substring(I, 1)

            End If

        Next
        Return ReturnString

    End Function
    ''' <summary>
    ''' An empty setting returns empty. A drive-letter path (second character a colon, as in
    ''' D:\data) or a UNC path starting with \\ is returned as is. Anything else is taken as
    ''' relative, so IQ becomes StartupPath\IQ.
    ''' </summary>
    Public Function GetIQdataPath() As String
        Dim Path As String = My.Settings.IQdataPath

        If Path = "" Then
            Return ""
        ElseIf Mid(Path, 2, 1) = ":" Then
            Return Path
        ElseIf Path.StartsWith("\\") Then
            Return Path
        Else : Return Application.StartupPath & "\" & Path
        End If

    End Function
    ''' <summary>
    ''' Applies the same resolution rules as GetIQdataPath to the SIQfilePath setting.
    ''' </summary>
    Public Function GetSIQfilePath() As String
        Dim Path As String = My.Settings.SIQfilePath

        If Path = "" Then
            Return ""
        ElseIf Mid(Path, 2, 1) = ":" Then
            Return Path
        ElseIf Path.StartsWith("\\") Then
            Return Path
        Else : Return Application.StartupPath & "\" & Path
        End If

    End Function
    ''' <summary>
    ''' Returns True only when a file was written. With no remembered DefaultSaveFile, the user
    ''' picks a file, and both the file and its folder are remembered; after that, later saves
    ''' overwrite that file without a prompt.
    ''' </summary>
    Public Function SaveCalData() As Boolean
        Dim RetVal As Boolean = False
        Dim Save As Boolean = False


        Dim Filepath As String = ""

        ' Pending GENIUS_DATA edits are accepted here even if the user then cancels the dialog.
        GENIUS_DATA.AcceptChanges()

        Dim saveFileDialog As New SaveFileDialog()

        If My.Settings.DefaultSaveFile = "" Then
            If My.Settings.DefaultSaveDir = "" Then
                saveFileDialog.InitialDirectory = "c:\"
            Else : saveFileDialog.InitialDirectory = My.Settings.DefaultSaveDir
            End If

            saveFileDialog.Filter = "Comms Genius Settings Files (*." + CommsGeniusSetupFileExtension + ")|*." & CommsGeniusSetupFileExtension
            saveFileDialog.FilterIndex = 2
            saveFileDialog.RestoreDirectory = True

            If saveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                Filepath = saveFileDialog.FileName
                Dim di As DirectoryInfo = Directory.GetParent(Filepath)

                My.Settings.DefaultSaveDir = di.FullName
                My.Settings.DefaultSaveFile = Filepath
                Save = True

            End If
        Else
            Filepath = My.Settings.DefaultSaveFile
            Save = True

        End If

        If Save Then
            ' GENIUS_DATA_SETTINGS_FILE returns a copy, so the document is built anew at each save
            ' to write the settings as they are now.
            SAVE_DATA_DOCUMENT = New System.Xml.XmlDataDocument(CG.GENIUS_DATA_SETTINGS_FILE)

            If File.Exists(Filepath) Then
                File.Delete(Filepath)

            End If
            SAVE_DATA_DOCUMENT.Save(Filepath)

            RetVal = True
        End If

        Return RetVal

    End Function

    ''' <summary>
    ''' A confirmed, non-empty choice updates DefaultOpenDir and also DefaultSaveFile, so the next
    ''' SaveCalData writes back to the opened file without asking.
    ''' </summary>
    Public Sub OpenCalData()

        Dim openFileDialog1 As New OpenFileDialog
        Dim Result As DialogResult


        openFileDialog1.Title = "Select a Comms Genius Settings file"
        openFileDialog1.Filter = "Comms Genius Settings Files (*." & CommsGeniusSetupFileExtension & ")|*." & CommsGeniusSetupFileExtension
        openFileDialog1.InitialDirectory = My.Settings.DefaultOpenDir  'initial directory
        openFileDialog1.Multiselect = False
        openFileDialog1.AddExtension = True
        Result = openFileDialog1.ShowDialog()
        If ((Result = System.Windows.Forms.DialogResult.OK) And (Not openFileDialog1.FileName = "")) Then
            Dim di As DirectoryInfo = Directory.GetParent(openFileDialog1.FileName)

            My.Settings.DefaultOpenDir = di.FullName
            My.Settings.DefaultSaveFile = openFileDialog1.FileName

            SettingsFilename = openFileDialog1.FileName

            LoadCalFile(openFileDialog1.FileName)

        End If


    End Sub

    ''' <summary>
    ''' The document wraps an empty dsGenius before Load, so loading the XML fills that data set's
    ''' tables. The main form's spinner limits are cleared before the filled set replaces
    ''' CG.GENIUS_DATA_SETTINGS_FILE.
    ''' </summary>
    Public Sub LoadCalFile(ByVal Filename As String)
        Dim Data As New dsGenius

        SAVE_DATA_DOCUMENT = New System.Xml.XmlDataDocument(Data)

        SAVE_DATA_DOCUMENT.Load(Filename)

        MAIN_FORM.ClearSpinMinMaxValuesChildren()

        CG.GENIUS_DATA_SETTINGS_FILE = Data

        ' Cleared: SaveCalData builds its own document over CG's settings at each save.
        SAVE_DATA_DOCUMENT = Nothing
        Data = Nothing

    End Sub
End Module
