Imports System
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic.DateAndTime

Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

End Class
