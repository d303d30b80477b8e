' Runs InitializeComponent before pointing the WithEvents Furigana handler at Edit201's Ime, so
' its handled events come from that control; on disposal it releases the components container
' before the base form, and keeps fixed-size arrays of form state.
Partial Public Class AppliForm16
    Inherits System.Windows.Forms.Form

    Friend WithEvents Furigana As GrapeCity.Win.Input.ImeHandler = New GrapeCity.Win.Input.ImeHandler()
    Dim PanelName() As String = New String(3) {}
    Dim CreateArea23(2) As Double
    Dim ConstNum23(2) As Integer
    Dim DispFlag(7) As Integer
    Dim Tdate As String
    Dim adrs1 As String() = New String(100) {}
    Dim adrs2(100) As String
    Dim Msg(8) As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Furigana = Edit201.Ime
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
