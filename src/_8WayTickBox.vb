''' <summary>
''' Eight ticks in a row, one for each relay. Status is the number (1 to 8) of the ticked one.
''' </summary>
Public Class _8WayTickBox

    Private Ticks(7) As CheckBox
    Private intStatus As Integer

    Public Sub New()
        InitializeComponent()
        For i = 0 To 7
            Ticks(i) = New CheckBox
            Ticks(i).Location = New Point(2 + (i * 23), 1)
            Ticks(i).Size = New Size(23, 17)
            Ticks(i).Text = (i + 1).ToString
            Ticks(i).Tag = i + 1
            AddHandler Ticks(i).Click, AddressOf Tick_Click
            Controls.Add(Ticks(i))
        Next
    End Sub

    ''' <summary>
    ''' A value outside 1 to 8 ticks no box and is kept as it is.
    ''' </summary>
    Public Property Status() As Integer
        Get
            Return intStatus
        End Get
        Set(ByVal value As Integer)
            intStatus = value
            For i = 0 To 7
                Ticks(i).Checked = (i + 1 = value)
            Next
        End Set
    End Property

    ''' <summary>
    ''' Hides the captions 1 to 8 where the panel draws its own column headers.
    ''' </summary>
    Public Property HideText() As Boolean
        Get
            Return Ticks(0).Text = ""
        End Get
        Set(ByVal value As Boolean)
            For i = 0 To 7
                Ticks(i).Text = If(value, "", (i + 1).ToString)
            Next
        End Set
    End Property

    Private Sub Tick_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Status = CType(sender, CheckBox).Tag
    End Sub

End Class
