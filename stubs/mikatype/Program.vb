' A plain stand-in for Mikatype, the typing trainer (a host program that can't be had here).
' It opens a small window that stands for a practice session and ends when that window is closed.
' It writes no grades: the mikatype.sei in its folder is the user's.
Module Program
    Sub Main()
        Dim session As New Form With {.Text = "Mikatype (stand-in)", .Width = 420, .Height = 120}
        session.Controls.Add(New Label With {.Text = "練習中です。このウィンドウを閉じると Mikatype を終了します。", .Dock = DockStyle.Fill})
        Application.Run(session)
    End Sub
End Module
