Option Strict Off
Option Explicit On 
Imports System.Drawing.Printing

Partial Public Class sn_main
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer

    ''' <summary>
    ''' -1 marks that no day count has been set yet.
    ''' </summary>
    Public gi_days As Integer = -1
    Dim currentlyAnimating As Boolean = False
    Dim c_QuickFinding As Boolean = False

    Dim c_CurrentGroupId As String = ""

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only on an explicit Dispose, never from the finalizer.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs even when components is Nothing, so the form's own resources are always freed.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
