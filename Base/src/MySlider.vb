''' <summary>
''' Combines a scroll control with a name label and a value label into one slider. When the user
''' scrolls, the control's position is passed through Value, which limits it and updates the value
''' label, and then OnScrollChange is raised with the caller-assigned Id.
''' </summary>
Public Class MySlider
    ''' <summary>
    ''' Stays -1 until a caller assigns Id and is sent unchanged with every OnScrollChange.
    ''' </summary>
    Private mId As Integer = -1
    Property Id() As Integer
        Get
            Return mId
        End Get
        Set(ByVal value As Integer)
            mId = value
        End Set
    End Property

    Property SliderName() As String
        Get
            Return lbName.Text
        End Get
        Set(ByVal value As String)
            lbName.Text = value
        End Set
    End Property

    Property Value() As Integer
        Get
            ' Reads back the label text, not the scroll control, so it returns the last value
            ' written by the setter.
            Return Integer.Parse(lbValue.Text)
        End Get
        Set(ByVal value As Integer)
            ' Limited to 0–254 whatever MaxValue is, e.g. 300 becomes 254 and -5 becomes 0.
            If value > 254 Then
                value = 254
            End If
            If value < 0 Then
                value = 0
            End If
            lbValue.Text = value.ToString
            PWMM_0.Value = value

        End Set
    End Property

    Property MaxValue() As Integer
        Get
            Return PWMM_0.Maximum
        End Get
        Set(ByVal value As Integer)
            PWMM_0.Maximum = value
        End Set
    End Property

    Public Delegate Sub OnScrollChangeEventHandler(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer)
    Public Event OnScrollChange As OnScrollChangeEventHandler

    Private Sub PWMM_0_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PWMM_0.Scroll
        ' Goes through the Value setter so the label is updated before listeners receive the
        ' value.
        Value = PWMM_0.Value
        RaiseEvent OnScrollChange(Me, mId, Value)

    End Sub

End Class
