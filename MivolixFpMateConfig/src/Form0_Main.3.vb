Option Explicit On

Partial Public Class Form0_Main
    Inherits System.Windows.Forms.Form


#Region "Auto-generate part by Windows Form Editor"

#End Region


End Class
