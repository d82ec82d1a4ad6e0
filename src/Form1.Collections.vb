' Holds the form's state as public Collection fields, each created empty with the form, and
' releases the designer's components when the form is disposed.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public M_input As New Collection
    Public H_input As New Collection
    Public M_Tactics As New Collection
    Public H_Tactics As New Collection
    Public M_TactID As New Collection
    Public H_TactID As New Collection
    Public M_PVPTactics As New Collection
    Public M_PVPTactID As New Collection

    Public TACT_BASIC As New Collection
    Public TACT_KITE As New Collection
    Public TACT_PUSH As New Collection
    Public TACT_DEBUFF As New Collection
    Public TACT_SKILL As New Collection
    Public TACT_RESCUE As New Collection

    Public TACT_BASIC2 As New Collection
    Public TACT_KITE2 As New Collection
    Public TACT_PUSH2 As New Collection
    Public TACT_DEBUFF2 As New Collection
    Public TACT_SKILL2 As New Collection
    Public TACT_RESCUE2 As New Collection

    Public TACT_CAST As New Collection
    Public TACT_SIZE As New Collection
    Public TACT_CAST2 As New Collection
    Public TACT_SIZE2 As New Collection

    Public DEBUFF_SKILL As New Collection
    Public DEBUFF_SKILL2 As New Collection

    ''' <summary>
    ''' Field initializers run before this body, so every collection already exists when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' A False disposing leaves managed components untouched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
