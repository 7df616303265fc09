Imports Newtonsoft.Json
Imports System.Runtime.InteropServices

Imports ThoughtWorks.QRCode.Codec
Imports System.Drawing.Drawing2D


Partial Public Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when called from the finalizer, where other managed objects must
            ' not be touched; components stays Nothing if the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form still releases its handle and controls even if disposing
            ' the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

#Region "Global Class Object & Some usefull Property"

    Dim Prp_FirstTime As Boolean = False
    Public Prp_StopNextDrawLeftTime As Boolean = False ' 30 Seconds before Next Draw, Variable will be True
    Public Prp_StopCurrentTime As Boolean = False ' while Draving, Variable will be True

    Dim Prp_CalDigitValue As Boolean = False
    Public DoUntilProcessGetGameOptions As Boolean = False ' it automatically False and True when End of Draw time

    ''' <summary>
    ''' Holds DateTime.MinValue until a draw time is assigned.
    ''' </summary>
    Dim Prp_NextDrawLeftTime As New DateTime

#End Region

#Region "Declare Position of Numbers & Simple Matrix"

    '' [Row,Col]
    Private ReadOnly Prp_Spades_DigitMatrix(4, 5) As Integer
    ''' <summary>
    ''' Like Spades, bounds (4, 5) give 5 rows by 6 columns, 30 cells from (0,0) to (4,5). ReadOnly
    ''' fixes only the array reference; cells stay writable.
    ''' </summary>
    Private ReadOnly Prp_Diamonds_DigitMatrix(4, 5) As Integer
    Private ReadOnly Prp_Hearts_DigitMatrix(4, 5) As Integer
    Private ReadOnly Prp_Clubs_DigitMatrix(4, 5) As Integer

#End Region

#Region "Update Balance"

    Dim Prp_UpdateBalanceInfo As Boolean = False

#End Region

#Region "Global Set Property"
    ''' <summary>
    ''' AdvanceDraw
    ''' </summary>
    ''' <remarks>AdvanceDraw default is 1</remarks>
    ''' <value>Default value is 1</value>
    Dim Prp_AdvanceDraw As Integer = 1

    ''' <summary>
    ''' Result Animation show status
    ''' </summary>
    ''' <remarks>Default False</remarks>
    ''' <value>Default False</value>
    ''' <returns>Default False</returns>
    ''' <remarks>Please set it True to active Result Animation</remarks>
    Dim Prp_ShowResultAnimation As Boolean = False

    ''' <summary>
    ''' it will be true if collect advance draw time from server
    ''' </summary>
    ''' <remarks>normally it will set true & false automatic otherwise not to set it manually</remarks>
    Dim Prp_CollectedAdvanceDrawTime As Boolean = False

#End Region

#Region "UpComing "

    ''' <summary>
    ''' UpComing Result Value Textbox
    ''' </summary>
    ''' <remarks>&lt[UpComing Result Value Textbox]&gt</remarks>
    Dim Prp_UpComingResultTextBox As New TextBox

    Dim Prp_UpComingResultTimeLabel As New Label

#End Region

End Class
