Imports System.Security
Imports System.Security.Cryptography
Imports System.Data.SqlServerCe
''' <summary>
''' Shares its controls with the designer partial, whose InitializeComponent builds them all.
''' </summary>
Public Class Template01


    ''' <summary>
    ''' Raised on first show, after InitializeComponent has created every control.
    ''' </summary>
    Private Sub Template01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

End Class
