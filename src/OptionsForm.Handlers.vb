' Event handlers that keep an options form's controls consistent with one another. The index of
' GetComboBox35 decides which entries GetComboBox45 holds, whether it is editable, which table
' texts four labels show, and whether GetComboBox37 and GetLabel36 appear. Two radio handlers swap
' page width and height and rotate the four margins, one forward and one back. Both do nothing
' until _isLoaded is true, and both refresh the numeric values from their Text before swapping.
' Other handlers keep pairs of radio buttons and check boxes opposite, and a folder browser fills
' the target folder box.
Imports App.Resources

Partial Public Class OptionsForm
    Inherits System.Windows.Forms.Form

    Private Sub OnModeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _multiplePagesComboBox.SelectedIndexChanged
        ' Index 0 trims GetComboBox45 back to its first two entries and leaves it selectable.
        If GetComboBox35.SelectedIndex = 0 Then
            Dim i As Integer = GetComboBox45.Items.Count
            ' The loop runs Count minus 2 times and removes the GetText607 entry each pass. With 3
            ' items it removes once; with 2 or fewer it removes nothing.
            While i > 2
                GetComboBox45.Items.Remove(StringTable.GetText607())
                i -= 1
            End While
            GetComboBox45.Enabled = True
            ' AppConfig.UseSecondUnit picks which of the two remaining entries starts selected.
            If AppConfig.UseSecondUnit Then
                GetComboBox45.SelectedIndex = 1
            Else
                GetComboBox45.SelectedIndex = 0
            End If

            GetLabel43.Text = StringTable.GetText420()
            GetLabel46.Text = StringTable.GetText428()
            GetLabel42.Text = StringTable.GetText419()
            GetLabel41.Text = StringTable.GetText426()
        End If
        ' Index 1 locks GetComboBox45 and shows fixed text instead of a selection.
        If GetComboBox35.SelectedIndex = 1 Then
            GetComboBox45.Enabled = False
            GetComboBox45.Text = StringTable.GetText419()
            GetLabel43.Text = StringTable.GetText420()
            GetLabel46.Text = StringTable.GetText428()
            GetLabel42.Text = StringTable.GetText607()
            GetLabel41.Text = StringTable.GetText608()
        End If
        If GetComboBox35.SelectedIndex = 2 Then
            GetComboBox45.Enabled = False
            If GetRadioButton39.Checked Then
                ' The count check adds the GetText607 entry only when the box does not already
                ' hold three, so repeated mode changes don't stack duplicates.
                If Not GetComboBox45.Items.Count = 3 Then
                    GetComboBox45.Items.Add(StringTable.GetText607())
                End If
                GetComboBox45.Text = StringTable.GetText607()
                GetLabel43.Text = StringTable.GetText420()
                GetLabel46.Text = StringTable.GetText428()
                GetLabel42.Text = StringTable.GetText608()
                GetLabel41.Text = StringTable.GetText607()
            Else
                GetComboBox45.Text = StringTable.GetText420()
                GetLabel43.Text = StringTable.GetText608()
                GetLabel46.Text = StringTable.GetText607()
                GetLabel42.Text = StringTable.GetText419()
                GetLabel41.Text = StringTable.GetText426()
            End If
            GetComboBox45.Enabled = False

        End If
        ' Indexes 3 and 4 force GetRadioButton39 on and GetRadioButton38 off and disabled. Every
        ' other index, including 0 to 2 handled above, hides GetComboBox37 and GetLabel36 and
        ' re-enables GetRadioButton38.
        If GetComboBox35.SelectedIndex = 3 Or GetComboBox35.SelectedIndex = 4 Then
            GetComboBox37.Visible = True
            GetLabel36.Visible = True
            GetRadioButton38.Checked = False
            GetRadioButton38.Enabled = False
            GetRadioButton39.Checked = True
            GetComboBox45.Enabled = False
            If Not GetComboBox45.Items.Count = 3 Then
                GetComboBox45.Items.Add(StringTable.GetText607())
            End If

            GetComboBox45.Text = StringTable.GetText607()
            GetLabel43.Text = StringTable.GetText420()
            GetLabel46.Text = StringTable.GetText428()
            GetLabel42.Text = StringTable.GetText607()
            GetLabel41.Text = StringTable.GetText608()
        Else
            GetComboBox37.Visible = False
            GetLabel36.Visible = False
            GetRadioButton38.Enabled = True

        End If
    End Sub

    Private Sub OnFirstOptionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _rbSepBySection.CheckedChanged
        ' Only the checking transition acts, so clearing the partner here never clears this button
        ' back.
        If GetRbSepBySection.Checked Then
            GetRbSapByPage.Checked = False
        End If
    End Sub

    Private Sub OnSecondOptionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _rbSapByPage.CheckedChanged
        If GetRbSapByPage.Checked Then
            GetRbSepBySection.Checked = False
        End If
    End Sub

    Private Sub OnForwardSwapChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _landscapeRadio.CheckedChanged
        ApplyForwardSwap()
    End Sub


    Private Sub ApplyForwardSwap()
        ' Until _isLoaded is true, change events leave sizes and margins untouched.
        If Not _isLoaded Then Exit Sub
        If GetRadioButton39.Checked Then
            TakePageSizeFromText()
            ' Swaps width and height, so 210 by 297 becomes 297 by 210.
            Dim oldWidth As Decimal = GetWidthNumeric.Value
            GetWidthNumeric.Value = GetHeightNumeric.Value
            GetHeightNumeric.Value = oldWidth
        End If

        If GetRadioButton39.Checked Then
            ' Rotates the margins: top, left, bottom and right holding 1, 2, 3, 4 become 2, 3, 4, 1.
            Dim oldTop As Decimal = GetTopNumeric.Value
            GetTopNumeric.Value = GetLeftNumeric.Value
            GetLeftNumeric.Value = GetBottomNumeric.Value
            GetBottomNumeric.Value = GetRightNumeric.Value
            GetRightNumeric.Value = oldTop
        End If

        ' In mode 2 the orientation also drives GetComboBox45 and the labels. Both branches match
        ' the mode-2 branches of OnModeChanged, so either event leaves the same texts.
        If GetRadioButton39.Checked And GetComboBox35.SelectedIndex = 2 Then
            If Not GetComboBox45.Items.Count = 3 Then
                GetComboBox45.Items.Add(StringTable.GetText607())
            End If
            GetComboBox45.Text = StringTable.GetText607()
            GetLabel43.Text = StringTable.GetText420()
            GetLabel46.Text = StringTable.GetText428()
            GetLabel42.Text = StringTable.GetText608()
            GetLabel41.Text = StringTable.GetText607()
        ElseIf GetRadioButton38.Checked And GetComboBox35.SelectedIndex = 2 Then
            GetComboBox45.Text = StringTable.GetText420()
            GetLabel43.Text = StringTable.GetText608()
            GetLabel46.Text = StringTable.GetText607()
            GetLabel42.Text = StringTable.GetText419()
            GetLabel41.Text = StringTable.GetText426()
        End If

    End Sub

    ''' <summary>
    ''' Mono's NumericUpDown can keep a stale Value after code sets Text, so the page size is taken
    ''' from the Text shown before a swap reads it.
    ''' </summary>
    Private Sub TakePageSizeFromText()
        ' Convert.ToDecimal throws on text that is not a number, and setting Value outside the
        ' control's Minimum to Maximum range raises an exception.
        GetWidthNumeric.Value = Convert.ToDecimal(GetWidthNumeric.Text)
        GetHeightNumeric.Value = Convert.ToDecimal(GetHeightNumeric.Text)
    End Sub

    Private Sub OnReverseSwapChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _portraitRadio.CheckedChanged
        ApplyReverseSwap()
    End Sub

    Private Sub ApplyReverseSwap()
        ' Same _isLoaded gate as the forward swap.
        If Not _isLoaded Then Exit Sub
        If GetRadioButton38.Checked Then
            ' Exact inverse of the forward rotation and the width and height swap: 2, 3, 4, 1 returns
            ' to 1, 2, 3, 4.
            Dim oldRight As Decimal = GetRightNumeric.Value
            GetRightNumeric.Value = GetBottomNumeric.Value
            GetBottomNumeric.Value = GetLeftNumeric.Value
            GetLeftNumeric.Value = GetTopNumeric.Value
            GetTopNumeric.Value = oldRight

            ' The width and height swap is its own inverse, so the same three steps undo the
            ' forward swap.
            TakePageSizeFromText()
            Dim oldWidth As Decimal = GetWidthNumeric.Value
            GetWidthNumeric.Value = GetHeightNumeric.Value
            GetHeightNumeric.Value = oldWidth

        End If
    End Sub

    Private Sub OnBrowseFolderClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _targetFolderButton.Click
        GetFolderBrowser.Description = StringTable.GetText609()
        ' ShowDialog blocks until the browser closes. Its result is not consulted, so only
        ' SelectedPath decides whether the box changes.
        GetFolderBrowser.ShowDialog()
        ' And evaluates both tests. The path is copied only when it differs from the GetText36
        ' text and is not Nothing.
        If GetFolderBrowser.SelectedPath <> StringTable.GetText36() And GetFolderBrowser.SelectedPath <> Nothing Then
            GetTargetFolderTextBox.Text = GetFolderBrowser.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Keeps GetSameFolderCheck the inverse of GetTargetFolderCheck.
    ''' </summary>
    Private Sub OnInvertChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _targetFolderCheck.CheckedChanged
        If GetTargetFolderCheck.Checked Then
            GetSameFolderCheck.Checked = False
        Else
            GetSameFolderCheck.Checked = True
        End If

    End Sub

    Private Sub OnAdvancedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _sameFolderCheck.CheckedChanged
        ' Checked locks out the folder box, browse button and overwrite box; unchecked re-enables
        ' and rechecks them.
        If GetSameFolderCheck.Checked Then
            ' Clearing GetTargetFolderCheck here mirrors OnInvertChanged in the other direction,
            ' so the two boxes stay opposite whichever one the user changes.
            GetTargetFolderCheck.Checked = False
            GetTargetFolderTextBox.Enabled = False
            GetTargetFolderButton.Enabled = False
            GetOverwriteCheck.Checked = False
            GetOverwriteCheck.Enabled = False
        Else
            GetTargetFolderCheck.Checked = True
            GetTargetFolderTextBox.Enabled = True
            GetTargetFolderButton.Enabled = True
            GetOverwriteCheck.Checked = True
            GetOverwriteCheck.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This runs on every activation, so the centring setting is reapplied each time the form gains
    ''' focus.
    ''' </summary>
    Private Sub CenterOnParent(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
