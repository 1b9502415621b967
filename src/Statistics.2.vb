Partial Public Class Statistics
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' The trailing dot lets a unit's last octet be appended, giving a 169.254.2.x link-local
    ''' address.
    ''' </summary>
    Private baseRadioIP As String = "169.254.2."
    Private user As String = "admin"
    Private pass As String = "<radio-password>"
    Private RadioRunning As Boolean = False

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
            ' Runs in Finally so the form is still disposed if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
