Public Class SettingsTemplate
    Friend TempTb As New TextBox
    Friend FormID As FormEnum = FormEnum.None
    Friend SystemColor As Color
    Friend ToolTip As New ToolTip
    Friend tbCellCount As TextBox

    Public Sub New()
        InitializeComponent()
        ' A window of its own binding context, as .NET gives each form: Mono hands an MDI child its
        ' parent's, where a closed window's bindings stay and throw when the view is refreshed.
        Me.BindingContext = New BindingContext
        Me.Hide()
        ' This default back color restores fields after they were marked red.
        SystemColor = TempTb.BackColor
        ToolTip.AutoPopDelay = 10000
        ' Keys reach SettingsTemplate_KeyDown before the control that has focus.
        Me.KeyPreview = True
    End Sub

    Private Sub SettingsTemplate_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Mono's NumericUpDown leaves ChangingText set when a committed value writes back the text
        ' already shown, and then takes the next key typed into it for its own change, so that edit
        ' never reaches the data. .NET clears the flag after every text update; so does this before
        ' each key reaches a spin.
        If TypeOf ActiveControl Is UpDownBase Then
            Dim ChangingText = GetType(UpDownBase).GetProperty("ChangingText", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            ChangingText.SetValue(ActiveControl, False)
        End If
    End Sub


    Public Overridable Sub SettingsTemplate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Validate first so the last edit reaches the data before AcceptChanges.
        Me.ValidateChildren()

        If Not CG Is Nothing Then CG.GENIUS_DATA.AcceptChanges()

        If FormID <> FormEnum.None Then
            If FormCollection.Contains(FormID.ToString) Then
                FormCollection.Remove(FormID.ToString)
            End If
            ' Menu check marks are left alone when the main window is closing or NonUserClose is
            ' set.
            If e.CloseReason <> CloseReason.MdiFormClosing And NonUserClose = False Then
                With DirectCast(MAIN_FORM.MenuStrip1.Items(1), ToolStripMenuItem)
                    For Each child As ToolStripItem In .DropDownItems
                        If child.Tag = FormID Then
                            With DirectCast(child, ToolStripMenuItem)
                                .Checked = False
                            End With
                        End If
                    Next
                End With
                With DirectCast(MAIN_FORM.MenuStrip1.Items(2), ToolStripMenuItem)
                    For Each child As ToolStripItem In .DropDownItems
                        If child.Tag = FormID Then
                            With DirectCast(child, ToolStripMenuItem)
                                .Checked = False
                            End With
                        End If
                    Next
                End With
            End If
        End If

    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Const WM_MOUSEACTIVATE As Integer = &H21

        Try
            Select Case m.Msg
                ' A click inside a child control also activates this MDI child.
                Case WM_MOUSEACTIVATE
                    Me.Activate()
            End Select
            MyBase.WndProc(m)
        Catch ex As Exception

        End Try
    End Sub

    Public Overridable Sub SettingsTemplate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With FormID None, no parent, title, binding or limits are set up.
        If FormID <> FormEnum.None Then
            If Not MAIN_FORM Is Nothing Then Me.MdiParent = MAIN_FORM
            Me.AutoScaleMode = AutoScaleMode.Dpi
            Dim name As String = GetFormName(FormID)
            ' The first two characters of the form name are dropped, so the name needs at least
            ' two characters.
            Me.Text = TitleSpaces(name.Substring(2, name.Length - 2))
            ' Limits are set before binding, so bound values fall inside the range. A
            ' NumericUpDown rejects a Value outside Minimum and Maximum.
            SetMinMax()
            BindControls()
            RefreshSpins()
        End If

    End Sub

    Public Overridable Sub BindControls()

    End Sub

    Public Overridable Sub btnRead_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Public Overridable Sub btnWrite_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Public Overridable Sub btnPing_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Public Overridable Sub SetMinMax()

    End Sub

    Private Sub SettingsTemplate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Me.Validate()
        Me.ValidateChildren()
        If Not MAIN_FORM Is Nothing Then MAIN_FORM.ValidateLastChild()
        If Not CG Is Nothing Then CG.GENIUS_DATA.AcceptChanges()
    End Sub

    ' Under Mono each control that ValidateChildren validates writes its value and puts the whole
    ' record back into every bound control, so the focused control is written first: a value it
    ' has already committed (as when a dialog takes the focus) would be overwritten otherwise.
    Public Overrides Function ValidateChildren() As Boolean
        If ActiveControl IsNot Nothing Then
            For Each FocusBinding As Binding In ActiveControl.DataBindings
                FocusBinding.WriteValue()
            Next
        End If
        Return MyBase.ValidateChildren()
    End Function

    Private Sub SettingsTemplate_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Me.ValidateChildren()
    End Sub

    Friend Sub PerCell_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' SpinLock is cleared after the Try block, so a swallowed exception still releases it.
        If SpinLock = True Then Exit Sub '-------------- Avoid back and forth Validation ---------- Sub Controlled
        SpinLock = True
        Try
            Dim PerCell As NumericUpDown = DirectCast(sender, NumericUpDown)
            ' Write the spin's new value into SystemData before the range is rechecked, so the
            ' validation below cannot push the old value back into the spin.
            PerCell.DataBindings("Value").WriteValue()
            RefreshSpin(PerCell)
            Me.ValidateChildren()
            ' Commit again, since validation may have changed bound values.
            DirectCast(Me.BindingContext(CG.GENIUS_DATA.SystemData), CurrencyManager).EndCurrentEdit()
            Call RefreshSpins()
            Call MAIN_FORM.ValidateChildren()
            Call MAIN_FORM.RefreshSpins()
        Catch ex As Exception
        End Try
        SpinLock = False
    End Sub

    Public Overridable Sub RefreshSpins()

    End Sub

    Public Sub ClearSpinMinMaxValues()
        ' Only direct children and controls one level inside GroupBoxes are reset.
        For Each cont As Control In Me.Controls
            If TypeOf (cont) Is GroupBox Then
                For Each contChild As Control In cont.Controls
                    If TypeOf (contChild) Is NumericUpDown Then
                        With DirectCast(contChild, NumericUpDown)
                            .Maximum = 10000
                            .Minimum = -10000
                        End With
                    End If
                Next
            Else
                If TypeOf (cont) Is NumericUpDown Then
                    With DirectCast(cont, NumericUpDown)
                        .Maximum = 10000
                        .Minimum = -10000
                    End With
                End If
            End If
        Next
    End Sub

    Friend Sub RefreshSpin(ByRef TempSpin As NumericUpDown)
        Dim SafeMinValue, SafeMaxValue As Double
        Dim PerCellSuffix As String = "PerCell"

        Dim FieldName As String = TempSpin.DataBindings("Value").BindingMemberInfo.BindingMember

        CG.InterlockMinMax(FieldName, SafeMinValue, SafeMaxValue)
        If SafeMinValue = Nothing And SafeMaxValue = Nothing Then 'If Both are Equal 0 Then No Min/Max
            TempSpin.BackColor = SystemColor
            ToolTip.SetToolTip(TempSpin, "")
        ElseIf Convert.ToDouble(TempSpin.Value) <= SafeMaxValue And Convert.ToDouble(TempSpin.Value) >= SafeMinValue Then     'PK is Valid
            TempSpin.BackColor = SystemColor
            ToolTip.SetToolTip(TempSpin, "")
        Else
            TempSpin.BackColor = Color.Red
            ToolTip.SetToolTip(TempSpin, FieldName)
        End If

        ' Spin names must be at least seven characters long, because the prefix is cut before the
        ' suffix test. A spin named XPerCell writes into the form-level control X.
        Dim TotalName As String = TempSpin.Name.Substring(0, TempSpin.Name.Length - PerCellSuffix.Length)
        If TempSpin.Name.EndsWith(PerCellSuffix) AndAlso tbCellCount IsNot Nothing AndAlso tbCellCount.Text <> "" Then
            ' Only direct children of the form are searched, and the first match is used. Example:
            ' cell count 4 and per-cell value 3.5 give 14.
            Controls.Find(TotalName, False)(0).Text = Convert.ToDouble(tbCellCount.Text) * Convert.ToDouble(TempSpin.Value)
        ElseIf TempSpin.Name.EndsWith(PerCellSuffix) Then
            Controls.Find(TotalName, False)(0).Text = 0
        End If

    End Sub

End Class
