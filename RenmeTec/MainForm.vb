''' <summary>
''' RenmeTec's start. The command line, SysLoad and the number formats are MimeZa's MainForm's
''' (RunMode ApplicationMode HousingID MaxRidgeNum HousingName PrinterName, "!" for a space); this
''' class opens the form for RenmeTec's modes. With the single argument SetNumeric, SetPrinter or
''' SetLisence that settings dialog opens instead.
''' </summary>
Public Class MainForm
    Inherits MimeZa.MainForm

    <STAThread()> Public Shared Shadows Sub Main()
        Select Case Command()
            Case "SetNumeric"
                Call SysLoad()
                Application.Run(New SetNumeric)
            Case "SetPrinter"
                Call SysLoad()
                Application.Run(New SetPrinter)
            Case "SetLisence"
                Application.Run(New SetLisence)
            Case Else
                Application.Run(New MainForm)
        End Select
    End Sub

    Protected Overrides Sub GotoAppliForm()
        Dim m As Form = Nothing
        Select Case ApplicationMode
            Case KAKUNIN_KENCHIKUBUTSU
                m = New AppliForm01
            Case KAKUNIN_SHOKOKI
                m = New AppliForm02
            Case KAKUNIN_SHOKOKIIGAI
                m = New AppliForm03
            Case KAKUNIN_KOSAKUBUTSU10
                m = New AppliForm04
            Case KAKUNIN_KOSAKUBUTSU11
                m = New AppliForm05
            Case KENCHIKU_GAIYO
                m = New AppliForm06
            Case CHUKAN_KENSA
                m = New AppliForm07
            Case KANRYO_KENSA
                m = New AppliForm08
            Case HOUSING_DELETE
                m = New DeleteDB
        End Select
        If Not m Is Nothing Then
            m.ShowDialog()
            End
        End If
    End Sub

End Class
