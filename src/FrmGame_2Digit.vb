' Declares state for a game form, including flags, a digit grid, a draw counter array and two
' controls created ahead of time, and disposes designer-owned components before the base form.
Partial Public Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Prp_FirstTime As Boolean = False
    Public Prp_StopNextDrawLeftTime As Boolean = False
    Public Prp_StopCurrentTime As Boolean = False
    Private Prp_CalDigitValue As Boolean = False
    Public DoUntilProcessGetGameOptions As Boolean = False

    ''' <summary>
    ''' VB bounds are upper indices, so this grid is 11 by 11 (0 to 10); ReadOnly fixes the array
    ''' reference, not its cells.
    ''' </summary>
    Private ReadOnly Prp_DigitMatrix(10, 10) As Integer
    Private Prp_UpdateBalanceInfo As Boolean = False

    Private Prp_AdvanceDraw As Integer = 1
    Private Prp_ShowResultAnimation As Boolean = False
    Private Prp_CollectedAdvanceDrawTime As Boolean = False
    Private Prp_UpComingResultTextBox As TextBox = New TextBox()
    Private Prp_UpComingResultTimeLabel As Label = New Label()
    ''' <summary>
    ''' Holds 100 entries, indexed 0 through 99.
    ''' </summary>
    Dim max_digits_draw(99) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
