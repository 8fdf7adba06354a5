Option Strict Off
Option Explicit On
''' <summary>
''' The saved servers of CONN.ZIG, shared by MainForm and DLG_SiteMan.
''' </summary>
Friend Module Sites

    Public Structure TSite
        Dim SName As String
        Dim SSname As String
        Dim SDns As String
        Dim SDnsAlternate As String
        Dim SDP As Integer
        Dim SAP As Integer
        Dim SDescription As String
        Dim MSMPSupport As Boolean
        Dim MSMPShowPrompt As Boolean
    End Structure

    ''' <summary>
    ''' Reads CONN.ZIG in the layout DLG_SiteMan.OKButton_Click writes. With no entry t is left
    ''' unallocated, so UBound and LBound on it raise an error.
    ''' </summary>
    Public Sub FillTSite(ByRef t() As TSite)
        Dim F As Integer
        Dim SiteTmp As String
        Dim i As Integer

        Erase t
        i = -1
        ' As in FillSites, an empty file is created on a first run.
        If Dir(Application.StartupPath & "\CONN.ZIG") = "" Then
            F = FreeFile()
            FileOpen(F, Application.StartupPath & "\CONN.ZIG", OpenMode.Output)
            FileClose(F)
        End If

        F = FreeFile()
        FileOpen(F, Application.StartupPath & "\CONN.ZIG", OpenMode.Input)
        While Not EOF(F)
            SiteTmp = LineInput(F)
            Select Case Microsoft.VisualBasic.Left(SiteTmp, 5)
                Case "SITE="
                    i = i + 1
                    ReDim Preserve t(i)
                    t(i).SName = Mid(SiteTmp, 6)
                Case "SSNA=" : t(i).SSname = Mid(SiteTmp, 6)
                Case "SDNS=" : t(i).SDns = Mid(SiteTmp, 6)
                Case "SDNA=" : t(i).SDnsAlternate = Mid(SiteTmp, 6)
                Case "SDP_=" : t(i).SDP = Val(Mid(SiteTmp, 6))
                Case "SAP_=" : t(i).SAP = Val(Mid(SiteTmp, 6))
                Case "MSMP=" : t(i).MSMPSupport = CBool(Mid(SiteTmp, 6))
                Case "MPRO=" : t(i).MSMPShowPrompt = CBool(Mid(SiteTmp, 6))
                Case "SDSC="
                    ' The description's lines follow, up to a line "#".
                    SiteTmp = LineInput(F)
                    t(i).SDescription = SiteTmp
                    Do While Not EOF(F)
                        SiteTmp = LineInput(F)
                        If SiteTmp = "#" Then Exit Do
                        t(i).SDescription = t(i).SDescription & vbCrLf & SiteTmp
                    Loop
            End Select
        End While
        FileClose(F)
    End Sub

End Module
