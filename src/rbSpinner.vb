''' <summary>
''' A user control that wraps the numUpDown spinner and shows its current value in lblSpinner, with
''' zero displayed as "Unlimited". Its Integer properties pass straight through to the spinner's
''' decimal properties. The label is updated both by the Value setter and by the spinner's
''' ValueChanged handler.
''' </summary>
Public Class rbSpinner
    Inherits System.Windows.Forms.UserControl

    Public Property Maximum() As Integer
        Get
            ' Getters re-read the spinner, so the private fields only mirror it.
            _maximum = Convert.ToInt32(numUpDown.Maximum)
            Return _maximum
        End Get
        Set(ByVal value As Integer)
            _maximum = value
            numUpDown.Maximum = _maximum
        End Set
    End Property
    Public Property Minimum() As Integer
        Get
            _minimum = Convert.ToInt32(numUpDown.Minimum)
            Return _minimum
        End Get
        Set(ByVal value As Integer)
            _minimum = value
            numUpDown.Minimum = _minimum
        End Set
    End Property
    Public Property Value() As Integer
        Get
            _value = Convert.ToInt32(numUpDown.Value)
            Return _value
        End Get
        Set(ByVal newValue As Integer)
            _value = newValue
            ' NumericUpDown rejects values outside Minimum to Maximum, so set the range first.
            numUpDown.Value = _value
            ' For example, 0 shows "Unlimited" and 5 shows "5".
            If _value = 0 Then
                lblSpinner.Text = "Unlimited"
            Else
                lblSpinner.Text = _value
            End If
        End Set
    End Property
    Private Sub numUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDown.ValueChanged
        ' This covers changes made directly in the spinner, which bypass the Value setter.
        If numUpDown.Value = 0 Then
            lblSpinner.Text = "Unlimited"
        Else
            lblSpinner.Text = numUpDown.Value
        End If
    End Sub

    Private _maximum, _value, _minimum As Integer

    Public Sub New()
        InitializeComponent()

        ' Designer defaults give 0 to 365; setting Value shows the starting value on the label.
        _maximum = Convert.ToInt32(numUpDown.Maximum)
        _minimum = Convert.ToInt32(numUpDown.Minimum)
        Value = Convert.ToInt32(numUpDown.Value)
    End Sub
End Class
