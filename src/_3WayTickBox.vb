''' <summary>
''' What an output does on loss of data: On, Off or No change (NC), one of the three always ticked,
''' and a time from 0 to 255.
''' </summary>
Public Class _3WayTickBox

    Public Sub New()
        InitializeComponent()
        ' The designer and LoadData set the time before Load, so the list is filled here. The
        ' index of each entry is its value.
        For i = 0 To 255
            ComboBox_Time.Items.Add(i.ToString)
        Next
        ComboBox_Time.SelectedIndex = 0
        chkNothing.Checked = True
    End Sub

    Public Property OnStatus() As Boolean
        Get
            Return chkOn.Checked
        End Get
        Set(ByVal value As Boolean)
            chkOn.Checked = value
        End Set
    End Property

    Public Property OffStatus() As Boolean
        Get
            Return chkOff.Checked
        End Get
        Set(ByVal value As Boolean)
            chkOff.Checked = value
        End Set
    End Property

    Public Property NothingStatus() As Boolean
        Get
            Return chkNothing.Checked
        End Get
        Set(ByVal value As Boolean)
            chkNothing.Checked = value
        End Set
    End Property

    Public Property SetGetTime() As Integer
        Get
            Return Math.Max(ComboBox_Time.SelectedIndex, 0)
        End Get
        Set(ByVal value As Integer)
            If value >= 0 And value <= 255 Then ComboBox_Time.SelectedIndex = value
        End Set
    End Property

    ''' <summary>
    ''' Hides the On, Off and NC captions where the panel draws its own column headers.
    ''' </summary>
    Public Property HideText() As Boolean
        Get
            Return Not lblOn.Visible
        End Get
        Set(ByVal value As Boolean)
            lblOn.Visible = Not value
            lblOff.Visible = Not value
            lblNothing.Visible = Not value
        End Set
    End Property

    ''' <summary>
    ''' Ticking one box clears the other two. The ticked box cannot be cleared on its own, so one
    ''' of the three always stays ticked.
    ''' </summary>
    Private Sub Tick_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOn.CheckedChanged, chkOff.CheckedChanged, chkNothing.CheckedChanged
        Dim box As CheckBox = sender
        If box.Checked Then
            For Each other In New CheckBox() {chkOn, chkOff, chkNothing}
                If other IsNot box Then other.Checked = False
            Next
        ElseIf Not (chkOn.Checked Or chkOff.Checked Or chkNothing.Checked) Then
            box.Checked = True
        End If
    End Sub

End Class
