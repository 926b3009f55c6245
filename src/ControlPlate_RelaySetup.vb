''' <summary>
''' One control plate's four buttons. For each button: its type, "00" Off, "01" On, "10" Toggle or
''' "11" Follow, and the relays it drives as a two-digit hex mask (relay 1 is bit 0).
''' </summary>
Public Class ControlPlate_RelaySetup

    ''' <summary>
    ''' Row b is a button (0 to 3) and column t its type index, so the number of the checked column
    ''' is the type code.
    ''' </summary>
    Private TypeChoice(3, 3) As RadioButton
    ''' <summary>
    ''' Row b is a button and column r the relay whose tick sets bit r of that button's mask.
    ''' </summary>
    Private RelayTicks(3, 7) As CheckBox

    Public Sub New()
        InitializeComponent()
        For b = 0 To 3
            ' Each row has its own panel, so its four type choices form one group.
            Dim row As New Panel
            ' Rows are stacked 23 pixels apart below the header, so button 3 (b = 2) sits at y =
            ' 80.
            row.Location = New Point(0, 34 + (b * 23))
            row.Size = New Size(286, 22)
            Dim lbl As New Label
            lbl.Text = (b + 1).ToString
            lbl.Location = New Point(6, 4)
            lbl.Size = New Size(16, 16)
            row.Controls.Add(lbl)
            For t = 0 To 3
                TypeChoice(b, t) = New RadioButton
                TypeChoice(b, t).Location = New Point(24 + (t * 18), 3)
                TypeChoice(b, t).Size = New Size(16, 16)
                row.Controls.Add(TypeChoice(b, t))
            Next
            For r = 0 To 7
                RelayTicks(b, r) = New CheckBox
                RelayTicks(b, r).Location = New Point(112 + (r * 21), 3)
                RelayTicks(b, r).Size = New Size(16, 16)
                row.Controls.Add(RelayTicks(b, r))
            Next
            Controls.Add(row)
        Next
    End Sub

    Public Property PlateName() As String
        Get
            Return lbControlPlateName.Text
        End Get
        Set(ByVal value As String)
            lbControlPlateName.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the first checked choice's index as two binary digits, so column 2 gives "10". With
    ''' no choice checked it falls back to "00", the Off code.
    ''' </summary>
    Private Function GetType_Button(ByVal b As Integer) As String
        For t = 0 To 3
            If TypeChoice(b, t).Checked Then Return Convert.ToString(t, 2).PadLeft(2, "0"c)
        Next
        Return "00"
    End Function

    ''' <summary>
    ''' Parses value as binary to pick the column, so "11" selects column 3. Checking it clears the
    ''' other choices in that row's panel. Text that is not binary throws FormatException, and a
    ''' value above "11" indexes past the array.
    ''' </summary>
    Private Sub SetType_Button(ByVal b As Integer, ByVal value As String)
        TypeChoice(b, Convert.ToInt32(value, 2)).Checked = True
    End Sub

    ''' <summary>
    ''' Ors in one bit per ticked relay, so relays 1 and 4 give 1 + 8 = 9, returned as "09".
    ''' </summary>
    Private Function GetRelays_Button(ByVal b As Integer) As String
        Dim mask As Integer = 0
        For r = 0 To 7
            If RelayTicks(b, r).Checked Then mask = mask Or (1 << r)
        Next
        Return mask.ToString("X2")
    End Function

    ''' <summary>
    ''' Parses value as hex and sets every tick from its bit, so each call fully replaces the row.
    ''' "A0" = 160 ticks relays 6 and 8, and bits above 7 are ignored.
    ''' </summary>
    Private Sub SetRelays_Button(ByVal b As Integer, ByVal value As String)
        Dim mask As Integer = Convert.ToInt32(value, 16)
        For r = 0 To 7
            RelayTicks(b, r).Checked = (mask And (1 << r)) <> 0
        Next
    End Sub

    ''' <summary>
    ''' Type_Button1 to 4 and Relays_Button1 to 4 each address row 0 to 3 of the arrays.
    ''' </summary>
    Public Property Type_Button1() As String
        Get
            Return GetType_Button(0)
        End Get
        Set(ByVal value As String)
            SetType_Button(0, value)
        End Set
    End Property

    Public Property Type_Button2() As String
        Get
            Return GetType_Button(1)
        End Get
        Set(ByVal value As String)
            SetType_Button(1, value)
        End Set
    End Property

    Public Property Type_Button3() As String
        Get
            Return GetType_Button(2)
        End Get
        Set(ByVal value As String)
            SetType_Button(2, value)
        End Set
    End Property

    Public Property Type_Button4() As String
        Get
            Return GetType_Button(3)
        End Get
        Set(ByVal value As String)
            SetType_Button(3, value)
        End Set
    End Property

    Public Property Relays_Button1() As String
        Get
            Return GetRelays_Button(0)
        End Get
        Set(ByVal value As String)
            SetRelays_Button(0, value)
        End Set
    End Property

    Public Property Relays_Button2() As String
        Get
            Return GetRelays_Button(1)
        End Get
        Set(ByVal value As String)
            SetRelays_Button(1, value)
        End Set
    End Property

    Public Property Relays_Button3() As String
        Get
            Return GetRelays_Button(2)
        End Get
        Set(ByVal value As String)
            SetRelays_Button(2, value)
        End Set
    End Property

    Public Property Relays_Button4() As String
        Get
            Return GetRelays_Button(3)
        End Get
        Set(ByVal value As String)
            SetRelays_Button(3, value)
        End Set
    End Property

End Class
