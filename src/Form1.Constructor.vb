' Holds form cleanup, a few fixed settings, and two help file paths resolved against the
' application's startup folder.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Désactive la méthode Dispose pour nettoyer la liste de composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing explicitly and a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so base disposal happens even if component cleanup throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'requise par le Concepteur Windows Form

    Private _tolerance As Integer = 10
    Private _squareRootSymbol As String = "√"
    Private NOP As String = "X"

    Private strHelpPath As String = System.IO.Path.Combine(Application.StartupPath, "Help_SP_Relay_Tripping_Curves_PRO.chm")
    Private strHelpPath_EN As String = System.IO.Path.Combine(Application.StartupPath, "Help_EN_Relay_Tripping_Curves_PRO.chm")

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
