' Keeps a text level for each of four channels in each of eight scenes, as thirty-two separate
' fields that all start as "FF". The constructor builds the designer parts, and Dispose frees the
' component container before the base control's own cleanup.
Imports System.ComponentModel

Partial Public Class ControlPannel_01_01m
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Private strChan1Scene1Level As String = "FF"
    Private strChan1Scene2Level As String = "FF"
    Private strChan1Scene3Level As String = "FF"
    Private strChan1Scene4Level As String = "FF"
    Private strChan1Scene5Level As String = "FF"
    Private strChan1Scene6Level As String = "FF"
    Private strChan1Scene7Level As String = "FF"
    Private strChan1Scene8Level As String = "FF"


    ''' <summary>
    ''' Each channel repeats the same eight-scene block, so another channel or scene means adding
    ''' fields by hand in this pattern.
    ''' </summary>
    Private strChan2Scene1Level As String = "FF"
    Private strChan2Scene2Level As String = "FF"
    Private strChan2Scene3Level As String = "FF"
    Private strChan2Scene4Level As String = "FF"
    Private strChan2Scene5Level As String = "FF"
    Private strChan2Scene6Level As String = "FF"
    Private strChan2Scene7Level As String = "FF"
    Private strChan2Scene8Level As String = "FF"


    Private strChan3Scene1Level As String = "FF"
    Private strChan3Scene2Level As String = "FF"
    Private strChan3Scene3Level As String = "FF"
    Private strChan3Scene4Level As String = "FF"
    Private strChan3Scene5Level As String = "FF"
    Private strChan3Scene6Level As String = "FF"
    Private strChan3Scene7Level As String = "FF"
    Private strChan3Scene8Level As String = "FF"


    Private strChan4Scene1Level As String = "FF"
    Private strChan4Scene2Level As String = "FF"
    Private strChan4Scene3Level As String = "FF"
    Private strChan4Scene4Level As String = "FF"
    Private strChan4Scene5Level As String = "FF"
    Private strChan4Scene6Level As String = "FF"
    Private strChan4Scene7Level As String = "FF"
    Private strChan4Scene8Level As String = "FF"

    ''' <summary>
    ''' Only builds the designer-defined child controls, so every level field keeps its "FF" default
    ''' after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The component container is released only on an explicit dispose, and is skipped when
            ' it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base control is still disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
