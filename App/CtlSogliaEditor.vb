''' <summary>
''' Threshold editor: a number box limited to Minimum..Maximum, a track drawn over the whole
''' scale MinimumScale..MaximumScale, and the latch button. Every change of Value, typed or set in
''' code, is first offered to ValueChanging, which can cancel it.
''' </summary>
Public Class CtlSogliaEditor
    Public Event ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' The proposed value is already clamped to Minimum..Maximum. Setting cancel to True keeps the
    ''' old value and puts it back on the box and track.
    ''' </summary>
    Public Event ValueChanging(ByVal sender As Object, ByVal proposedValue As Decimal, ByRef cancel As Boolean)
    Public Event LatchChanged(ByVal sender As Object, ByVal e As EventArgs)

    Private m_Value As Decimal
    Private m_Minimum As Decimal
    Private m_Maximum As Decimal = 100
    Private m_MinimumScale As Decimal
    Private m_MaximumScale As Decimal = 100
    ''' <summary>
    ''' True while ShowValue writes to the child controls, so the change events those writes raise
    ''' are not fed back into Value.
    ''' </summary>
    Private m_Showing As Boolean

    Public Property Value() As Decimal
        Get
            Return m_Value
        End Get
        Set(ByVal v As Decimal)
            ' Out-of-range values are brought into Minimum..Maximum, as NumericUpDown does when
            ' its limits move.
            v = Math.Max(m_Minimum, Math.Min(m_Maximum, v))
            If v <> m_Value Then
                Dim cancel As Boolean = False
                RaiseEvent ValueChanging(Me, v, cancel)
                If Not cancel Then
                    m_Value = v
                    ShowValue()
                    RaiseEvent ValueChanged(Me, EventArgs.Empty)
                    Return
                End If
            End If
            ' Reached when the value is unchanged or the change was cancelled. Redrawing puts a
            ' rejected typed or dragged value back to m_Value.
            ShowValue()
        End Set
    End Property

    Public Property Minimum() As Decimal
        Get
            Return m_Minimum
        End Get
        Set(ByVal v As Decimal)
            m_Minimum = v
            ' Keeps Minimum no greater than Maximum: Minimum 150 with Maximum 100 leaves the range
            ' 150..150.
            If m_Maximum < v Then m_Maximum = v
            ' Going through Value clamps the value and offers the change to ValueChanging. If that
            ' is cancelled, m_Value stays below the new Minimum.
            If m_Value < v Then Value = v Else ShowValue()
        End Set
    End Property

    Public Property Maximum() As Decimal
        Get
            Return m_Maximum
        End Get
        Set(ByVal v As Decimal)
            m_Maximum = v
            If m_Minimum > v Then m_Minimum = v
            If m_Value > v Then Value = v Else ShowValue()
        End Set
    End Property

    Public Property MinimumScale() As Decimal
        Get
            Return m_MinimumScale
        End Get
        Set(ByVal v As Decimal)
            m_MinimumScale = v
            ShowValue()
        End Set
    End Property

    Public Property MaximumScale() As Decimal
        Get
            Return m_MaximumScale
        End Get
        Set(ByVal v As Decimal)
            m_MaximumScale = v
            ShowValue()
        End Set
    End Property

    Public Property [Step]() As Decimal
        Get
            Return uxValue.Increment
        End Get
        Set(ByVal v As Decimal)
            ' Zero or negative steps are ignored, and the old increment stays.
            If v > 0 Then uxValue.Increment = v
        End Set
    End Property

    Public Property EnableLatch() As Boolean
        Get
            Return uxLatch.Enabled
        End Get
        Set(ByVal v As Boolean)
            uxLatch.Enabled = v
        End Set
    End Property

    Public Property LatchOn() As Boolean
        Get
            Return uxLatch.Latch = LatchState.LatchOn
        End Get
        Set(ByVal v As Boolean)
            uxLatch.Latch = If(v, LatchState.LatchOn, LatchState.LatchOff)
        End Set
    End Property

    ''' <summary>
    ''' Puts Value on the number box and on the track (in hundredths of the scale).
    ''' </summary>
    Private Sub ShowValue()
        m_Showing = True
        ' The box limits are widened to include m_Value, which can lie outside Minimum..Maximum
        ' after a cancelled clamp. NumericUpDown rejects a Value outside its limits.
        uxValue.Minimum = Math.Min(m_Minimum, m_Value)
        uxValue.Maximum = Math.Max(m_Maximum, m_Value)
        uxValue.Value = m_Value
        Dim span As Decimal = m_MaximumScale - m_MinimumScale
        uxTrack.Minimum = 0
        uxTrack.Maximum = 100
        ' For example, scale 0..500 with value 125 gives 125*100/500 = 25. Values off the scale
        ' pin the track to 0 or 100, and a span of zero or less leaves the track where it was.
        If span > 0 Then uxTrack.Value = CInt(Math.Max(0, Math.Min(100, (m_Value - m_MinimumScale) * 100 / span)))
        m_Showing = False
    End Sub

    Private Sub uxValue_ValueChanged(sender As Object, e As EventArgs) Handles uxValue.ValueChanged
        If Not m_Showing Then Value = uxValue.Value
    End Sub

    Private Sub uxTrack_Scroll(sender As Object, e As EventArgs) Handles uxTrack.Scroll
        ' Reverses the mapping in ShowValue and rounds to the box's decimal places: track 25 on
        ' scale 0..500 gives 125. The Value setter then clamps the result to Minimum..Maximum.
        Value = Math.Round(m_MinimumScale + (m_MaximumScale - m_MinimumScale) * uxTrack.Value / 100, uxValue.DecimalPlaces)
    End Sub

    Private Sub uxLatch_LatchChanged(sender As Object, e As EventArgs) Handles uxLatch.LatchChanged
        RaiseEvent LatchChanged(Me, e)
    End Sub
End Class
