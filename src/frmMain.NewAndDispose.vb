Imports Microsoft.Win32

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' INI is created before InitializeComponent because setting control properties there can raise
    ''' events, and any Handles-clause handler that reads INI would otherwise see Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        INI = New clsINI()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call passes True; from a finalizer, other managed objects may
        ' already be finalized, so they are left alone.
        If disposing Then
            ' The components container may be Nothing when the designer added no components that
            ' need one.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is True, so the form's own handle is
        ' released on both paths.
        MyBase.Dispose(disposing)
    End Sub

#End Region
End Class
