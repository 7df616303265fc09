' Holds the game form's state flags, timing values and digit matrices, builds its controls through
' the designer's InitializeComponent, and releases designer components on disposal.
Imports System.ComponentModel
Imports Newtonsoft.Json
Partial Public Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    'Properties
    Private Prp_FirstTime As Boolean = False
    Public Prp_StopNextDrawLeftTime As Boolean = False
    Public Prp_StopCurrentTime As Boolean = False
    Private Prp_CalDigitValue As Boolean = False
    Public DoUntilProcessGetGameOptions As Boolean = False
    Private Prp_NextDrawLeftTime As Date = New Date
    'Matrix
    Private ReadOnly Prp_DigitMatrix(3, 2) As Integer
    ''' <summary>
    ''' Sized 10 by 6, giving 60 cells.
    ''' </summary>
    Private ReadOnly Prp_Black_DigitMatrix(9, 5) As Integer
    Private Prp_UpdateBalanceInfo As Boolean = False
    Private Prp_AdvanceDraw As Integer = 1
    Private Prp_ShowResultAnimation As Boolean = False
    Private Prp_CollectedAdvanceDrawTime As Boolean = False
    Private Prp_UpComingResultTextBox As New TextBox
    Private Prp_UpComingResultTimeLabel As New Label

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base disposal still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
