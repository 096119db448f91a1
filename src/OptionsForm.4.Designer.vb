Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    ' Other names that OptionsForm.2.vb and OptionsForm.3.vb use for the same controls.
    Friend Function GetChkRmvHeaderImage() As CheckBox
        Return _chkRmvHeaderImg
    End Function

    Friend Function GetChkRmvHeaderText() As CheckBox
        Return _chkRmvHeaderTxt
    End Function

    Friend Function GetHeaderFooterTabPage() As TabPage
        Return _fifthTab
    End Function

    Friend Function GetModeOneRadioButton() As RadioButton
        Return _acceptChangesRadio
    End Function

    Friend Function GetModeTwoRadioButton() As RadioButton
        Return _rejectChangesRadio
    End Function

    Friend Function GetSecondFlagCheckBox() As CheckBox
        Return _sixthCheck
    End Function

    Friend Function GetSeparatorTextBox() As TextBox
        Return _suffixTextBox
    End Function

    Friend Function GetExtraOptionCheckBox() As CheckBox
        Return _sameFolderCheck
    End Function

    ' PageValue1-4 are top, bottom, left and right.
    Friend Function GetSecondValueNumericUpDown() As NumericUpDown
        Return _bottomNumeric
    End Function

    Friend Function GetThirdValueNumericUpDown() As NumericUpDown
        Return _leftNumeric
    End Function

    Friend Function GetFourthValueNumericUpDown() As NumericUpDown
        Return _rightNumeric
    End Function

    ' The margins as the landscape turn names them: top takes left, left takes bottom, bottom takes
    ' right, right takes top.
    Private ReadOnly Property OLDPO As NumericUpDown
        Get
            Return _leftNumeric
        End Get
    End Property

    Private ReadOnly Property OldNum10_old As NumericUpDown
        Get
            Return _bottomNumeric
        End Get
    End Property

    Private ReadOnly Property NumericUpDown18 As NumericUpDown
        Get
            Return _rightNumeric
        End Get
    End Property

    Private ReadOnly Property Text12 As Label
        Get
            Return _secondLabel
        End Get
    End Property

    Private ReadOnly Property CHECKBOX_click_label_create As CheckBox
        Get
            Return _sameFolderCheck
        End Get
    End Property

    Private ReadOnly Property FolderBrowserDialog1 As FolderBrowserDialog
        Get
            Return _folderBrowser
        End Get
    End Property
End Class
