' A user control that keeps one level string per channel and scene, four channels by eight scenes,
' each starting as "FF". It builds its designer-made controls on construction and releases its
' component container on disposal. Nothing here reads or changes the level fields after they are
' initialized.
Partial Public Class ControlPannel_01_01
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Dim strChan1Scene1Level As String = "FF"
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

    ''' <summary>
    ''' Field initializers run before this body, so all 32 levels already hold "FF" when the
    ''' designer controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not during finalization, and
            ' the container may be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running this in Finally means the base control is still disposed if releasing
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
