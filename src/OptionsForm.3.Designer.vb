Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    Private WithEvents _topNumeric As NumericUpDown
    Private WithEvents _gutterNumeric As NumericUpDown
    Private WithEvents _leftNumeric As NumericUpDown
    Private WithEvents _rightNumeric As NumericUpDown
    Private WithEvents _bottomNumeric As NumericUpDown
    Private WithEvents _heightNumeric As NumericUpDown
    Private WithEvents _widthNumeric As NumericUpDown
    Private WithEvents _headerNumeric As NumericUpDown
    Private WithEvents _footerNumeric As NumericUpDown
End Class
