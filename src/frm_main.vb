' Reads a comma-separated session log picked by the user, shows its header fields in labels, and
' parses every line after the "Lap #" line as a GPS sample. Each sample adds a row to the track
' list box, updates running totals for the summary labels, and adds points to spl and apl. The two
' tab paint handlers draw from those shared lists, so loading clears them and invalidates both
' tabs before refilling them.
Imports System.IO
Imports System.Drawing.Drawing2D
Public Class frm_main
    ''' <summary>
    ''' Speed curve points, one per sample: x steps across 420 px from 25, y is 250 minus the speed.
    ''' </summary>
    Dim spl As New List(Of Point)
    ''' <summary>
    ''' Two points per sample, at the altitude and at the 250 baseline, so DrawLines zigzags into
    ''' vertical bars.
    ''' </summary>
    Dim apl As New List(Of Point)
    Dim gpl As New List(Of Point)

    Private Sub bt_browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_browse.Click
        If ofile.ShowDialog = Windows.Forms.DialogResult.OK Then
            'Set the form to disabled, then load stuff
            Me.Enabled = False
            tbx_sourcefile.Text = ofile.FileName
            lbx_gpstracks.Items.Clear()
            lbx_gpstracks.Items.Add("Time | Latitude | Longitude | Altitude | Satelites")
            spl.Clear()
            apl.Clear()
            TabPage2.Invalidate()
            TabPage10.Invalidate()
            'Some vars
            Dim gplist As Boolean = False
            Dim alltext As String
            Dim nol As Integer
            Dim rowdata() As String
            Dim currenttime As Integer
            Dim x As Integer
            Dim starttime As Integer
            Dim speedsum As Double
            Dim dist, latitude, longitude, speed, altitude, maxspeed, avgspeed, maxalt, minalt, gforce As Double
            'Get the number of lines
            Try
                alltext = My.Computer.FileSystem.ReadAllText(tbx_sourcefile.Text)
            Catch ex As Exception
                MsgBox(ex.Message & vbNewLine & "TargetSite: " & ex.TargetSite.Name, MsgBoxStyle.Critical, "Fehler")
                Me.Enabled = True
                Exit Sub
            End Try
            ' The line count less 11 is the divisor that spaces samples horizontally.
            nol = alltext.Split(vbCrLf).Length - 11
            'Get the info, then do the RC-Data
            Dim f As StreamReader
            f = New System.IO.StreamReader(tbx_sourcefile.Text)
            Do While Not f.EndOfStream
                Dim zeile As String
                zeile = f.ReadLine()
                If zeile.StartsWith("Session title") Then
                    ' Keeps the text after the first comma; with no comma IndexOf gives -1, so
                    ' nothing is removed.
                    lbl_sessiontitle.Text = zeile.Remove(0, zeile.IndexOf(",") + 1)
                End If
                If zeile.StartsWith("Driver name") Then
                    lbl_drivername.Text = zeile.Remove(0, zeile.IndexOf(",") + 1)
                End If
                If zeile.StartsWith("Created") Then
                    lbl_created.Text = zeile.Remove(0, zeile.IndexOf(",") + 1)
                End If
                If zeile.StartsWith("Note") Then
                    tbx_notes.Text = "Notes: " + zeile.Remove(0, zeile.IndexOf(",") + 1)
                End If
                ' gplist turns on only after the "Lap #" line has been checked, so that header row
                ' itself is never parsed as data.
                If gplist = True Then
                    Try
                        rowdata = zeile.Split(",")
                        ' Columns are used as 1 time in seconds, 3 distance, 4 average speed, 5
                        ' and 6 position, 8 speed, 10 altitude, 12 and 13 acceleration parts; the
                        ' strings are converted implicitly.
                        If rowdata(8) > maxspeed Then
                            maxspeed = rowdata(8)
                        End If
                        If rowdata(10) > maxalt Then
                            maxalt = rowdata(10)
                        End If
                        ' Zero means not yet set, so a real zero altitude is overwritten by the
                        ' next row.
                        If rowdata(10) < minalt Or minalt = 0 Then
                            minalt = rowdata(10)
                        End If
                        ' The first row's time becomes the origin, and later times are relative to
                        ' it.
                        If starttime = 0 Then
                            starttime = rowdata(1)
                        End If
                        currenttime = rowdata(1) - starttime
                        speedsum += rowdata(8)
                        ' Distance and average speed keep the last row's values.
                        dist = rowdata(3)
                        avgspeed = rowdata(4)
                        latitude = rowdata(5)
                        longitude = rowdata(6)
                        speed = rowdata(8)
                        altitude = rowdata(10)
                        gforce = Math.Sqrt((rowdata(12) ^ 2) + (rowdata(13) ^ 2))
                        lbx_gpstracks.Items.Add(currenttime & "s | " & latitude & " | " & longitude & " | " & altitude & "m | " & gforce & "G | " & avgspeed)
                        ' With nol 100 and x 50, x is 420 / 100 * 50 + 25 = 235; a speed of 80
                        ' gives y 170.
                        spl.Add(New Point(420 / nol * x + 25, 250 - speed))
                        ' Altitude is scaled by 1/6, so 300 m gives y 250 - 50 = 200.
                        apl.Add(New Point(420 / nol * x + 25, 250 - (altitude / 6)))
                        apl.Add(New Point(420 / nol * x + 25, 250))
                        x = x + 1
                    Catch ex As Exception
                        MsgBox(ex.Message & vbNewLine & "TargetSite: " & ex.TargetSite.Name, MsgBoxStyle.Critical, "Fehler")
                    End Try
                End If
                If zeile.StartsWith("Lap #") Then
                    gplist = True
                End If
            Loop
            f.Close()
            'Setting labels on general page
            lbl_topspeed.Text = maxspeed & " kph"
            ' Max keeps the divisor at least 1 when no rows were parsed.
            lbl_durchschnitt.Text = Math.Round(speedsum / Math.Max(x, 1), 2) & " kph"
            lbl_strecke.Text = Math.Round(dist, 2) & " km"
            ' For 5400 s, Floor(1.5) gives 1 h and 90 - 60 gives 30 min.
            lbl_zeitdauer.Text = Math.Floor(currenttime / 3600) & "h " & Math.Round((currenttime / 60) - (Math.Floor(currenttime / 3600)) * 60, 0) & "min"
            lbl_altitudediff.Text = maxalt - minalt & " m"
            lbl_maxaltitude.Text = maxalt & " m"
            'Set the form back, the work is done
            Me.Enabled = True
        End If
    End Sub

    Private Sub frm_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub TabPage2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage2.Paint
        Dim currenty As Integer
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' Grid lines every 10 px up from the bottom edge, with the 50 px lines darker.
        For i = 10 To 240 Step 10
            currenty = TabPage2.Height - i
            If i Mod 50 = 0 Then
                e.Graphics.DrawLine(System.Drawing.Pens.Gray, 25, currenty, 1000, currenty)
            Else
                e.Graphics.DrawLine(System.Drawing.Pens.Silver, 25, currenty, 1000, currenty)
            End If
        Next
        If spl.Count > 1 Then
            e.Graphics.DrawLines(System.Drawing.Pens.Navy, spl.ToArray)
        End If
    End Sub

    Private Sub TabPage10_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage10.Paint
        Dim currenty As Integer
        ' Bars are drawn first, so the grid lines paint over them.
        e.Graphics.SmoothingMode = SmoothingMode.HighSpeed
        If apl.Count > 1 Then
            e.Graphics.DrawLines(System.Drawing.Pens.BurlyWood, apl.ToArray)
        End If
        ' i is a Double stepping 16.666 px, which is 100 m at the 1/6 scale.
        For i = 16.666 To 240 Step 16.666
            currenty = TabPage10.Height - i
            ' Matches only the 5th and 10th lines (about 83.33 and 166.66 px), drawing 500 m and
            ' 1000 m in black.
            If i > 83 And i < 84 Or i > 166 And i < 167 Then
                e.Graphics.DrawLine(System.Drawing.Pens.Black, 25, currenty, 1000, currenty)
            Else
                e.Graphics.DrawLine(System.Drawing.Pens.DarkGray, 25, currenty, 1000, currenty)
            End If
        Next
    End Sub
End Class
