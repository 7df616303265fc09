' Holds the form's disposal logic, its state flags and working fields, and a constructor that
' builds the designer layout; the fields start with the values set here.
Imports System
Imports System.IO.Ports
Imports ThoughtWorks.QRCode.Codec
Imports System.Media
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Management
Imports Newtonsoft.Json
Imports ThoughtWorks

Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs if disposing the component container
        ' throws.
        Try
            ' Components are released only on explicit disposal, not on the finalizer path where
            ' disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

    Dim Prp_FirstTime As Boolean = False

    Public Prp_StopNextDrawLeftTime As Boolean = False
    Public Prp_StopCurrentTime As Boolean = False
    Dim Prp_CalDigitValue As Boolean = False

    Public DoUntilProcessGetGameOptions As Boolean = False

    ''' <summary>
    ''' ReadOnly fixes only the array reference; its 11 by 11 elements (indices 0 to 10) stay
    ''' writable.
    ''' </summary>
    ReadOnly Prp_DigitMatrix(0 To 10, 0 To 10) As Integer

    Dim Prp_UpdateBalanceInfo As Boolean = True
    Dim Prp_AdvanceDraw As Integer = 1
    Private Prp_ShowResultAnimation As Boolean = False
    Dim Prp_CollectedAdvanceDrawTime As Boolean = False
    ''' <summary>
    ''' Both controls are created by field initializers, before the constructor body runs.
    ''' </summary>
    Dim Prp_UpComingResultTextBox As New TextBox
    Dim Prp_UpComingResultTimeLabel As New Label
    ''' <summary>
    ''' The upper bound 99 gives 100 elements, indices 0 to 99.
    ''' </summary>
    Dim max_digits_draw_nb(99) As Integer

    ''' <summary>
    ''' Chụp kích thước gốc của từng control để scale về sau.
    ''' </summary>
    Private _nabOrigBounds As New Dictionary(Of Control, Drawing.Rectangle)
    ''' <summary>
    ''' Keyed by Control, so each control holds at most one recorded font size.
    ''' </summary>
    Private _nabOrigFontSizes As New Dictionary(Of Control, Single)
    Private _nabBoundsInitialized As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
