' Backs a Windows Forms user control with its constructor, its disposal and a grid of scene level
' values. The grid is thirty-two string fields, one for each of eight scenes on each of four
' channels, all starting as "FF".
Partial Public Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

#Region " Const and Var's"
#End Region

#Region " Constuctors "
    ' Constructor
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The attribute makes the debugger step over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Owned components are released only on an explicit dispose; when disposing is False,
            ' as from a finalizer, they are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally lets the base control release its own resources even if disposing
            ' the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region

#Region " Public Declarations "

' Scene Level Related Control Item Values (Running)

    Dim strChan1Scene1Level As String = "FF"
    ''' <summary>
    ''' Dim at class level makes these fields Private, so despite the region name only this class
    ''' and its partial parts can reach them.
    ''' </summary>
    Dim strChan1Scene2Level As String = "FF"
    Dim strChan1Scene3Level As String = "FF"
    Dim strChan1Scene4Level As String = "FF"
    Dim strChan1Scene5Level As String = "FF"
    Dim strChan1Scene6Level As String = "FF"
    Dim strChan1Scene7Level As String = "FF"
    Dim strChan1Scene8Level As String = "FF"

    Dim strChan2Scene1Level As String = "FF"
    Dim strChan2Scene2Level As String = "FF"
    Dim strChan2Scene3Level As String = "FF"
    Dim strChan2Scene4Level As String = "FF"
    Dim strChan2Scene5Level As String = "FF"
    Dim strChan2Scene6Level As String = "FF"
    Dim strChan2Scene7Level As String = "FF"
    Dim strChan2Scene8Level As String = "FF"

    Dim strChan3Scene1Level As String = "FF"
    Dim strChan3Scene2Level As String = "FF"
    Dim strChan3Scene3Level As String = "FF"
    Dim strChan3Scene4Level As String = "FF"
    Dim strChan3Scene5Level As String = "FF"
    Dim strChan3Scene6Level As String = "FF"
    Dim strChan3Scene7Level As String = "FF"
    Dim strChan3Scene8Level As String = "FF"

    Dim strChan4Scene1Level As String = "FF"
    Dim strChan4Scene2Level As String = "FF"
    Dim strChan4Scene3Level As String = "FF"
    Dim strChan4Scene4Level As String = "FF"
    Dim strChan4Scene5Level As String = "FF"
    Dim strChan4Scene6Level As String = "FF"
    Dim strChan4Scene7Level As String = "FF"
    Dim strChan4Scene8Level As String = "FF"

#End Region

End Class
