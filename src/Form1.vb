''' <summary>
''' Builds the card table when the window loads. It sets the caption and a client area of 13 × 77 by
''' 5 × 102 (1001 by 510) pixels. It then fills a docked, scrolling flow panel with one auto-sized
''' picture box per bitmap resource, in the order listed.
''' </summary>
Public Class Form1
    Inherits Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = "PF_table"
        ClientSize = New Size(13 * 77, 5 * 102)
        Dim table As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        ' Ranks run 2 through ace, with each rank's suits in c, d, h, s order, followed by the two
        ' back images: 54 bitmaps in all. The panel lays them out left to right and wraps them, so
        ' this order is the on-screen order.
        For Each card As Bitmap In {My.Resources._2c, My.Resources._2d, My.Resources._2h, My.Resources._2s,
                                    My.Resources._3c, My.Resources._3d, My.Resources._3h, My.Resources._3s,
                                    My.Resources._4c, My.Resources._4d, My.Resources._4h, My.Resources._4s,
                                    My.Resources._5c, My.Resources._5d, My.Resources._5h, My.Resources._5s,
                                    My.Resources._6c, My.Resources._6d, My.Resources._6h, My.Resources._6s,
                                    My.Resources._7c, My.Resources._7d, My.Resources._7h, My.Resources._7s,
                                    My.Resources._8c, My.Resources._8d, My.Resources._8h, My.Resources._8s,
                                    My.Resources._9c, My.Resources._9d, My.Resources._9h, My.Resources._9s,
                                    My.Resources.tc, My.Resources.td, My.Resources.th, My.Resources.ts,
                                    My.Resources.jc, My.Resources.jd, My.Resources.jh, My.Resources.js,
                                    My.Resources.qc, My.Resources.qd, My.Resources.qh, My.Resources.qs,
                                    My.Resources.kc, My.Resources.kd, My.Resources.kh, My.Resources.ks,
                                    My.Resources.ac, My.Resources.ad, My.Resources.ah, My.Resources._as,
                                    My.Resources.back, My.Resources.back1}
            ' AutoSize sizes each box to its own image, so where the rows wrap depends on the
            ' bitmap sizes.
            table.Controls.Add(New PictureBox With {.Image = card, .SizeMode = PictureBoxSizeMode.AutoSize})
        Next
        ' Dock Fill makes the panel cover the whole client area, and AutoScroll adds scroll bars
        ' when the cards overflow it.
        Controls.Add(table)
    End Sub
End Class
