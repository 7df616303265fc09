Partial Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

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
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Prp_FirstTime As Boolean = False

    Public Prp_StopNextDrawLeftTime As Boolean = False
    Public Prp_StopCurrentTime As Boolean = False

    Private Prp_CalDigitValue As Boolean = False
    Public DoUntilProcessGetGameOptions As Boolean = False

    Private Prp_NextDrawLeftTime As DateTime

    Private ReadOnly Prp_Red_DigitMatrix(9, 5) As Integer
    Private ReadOnly Prp_Black_DigitMatrix(9, 5) As Integer

    Private Prp_UpdateBalanceInfo As Boolean = False

    Private Prp_AdvanceDraw As Integer = 1

    Private Prp_ShowResultAnimation As Boolean = False

    Private Prp_CollectedAdvanceDrawTime As Boolean = False

    Private Prp_UpComingResultTextBox As New TextBox
    Private Prp_UpComingResultTimeLabel As New Label
End Class
