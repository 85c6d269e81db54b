Partial Class Windows7
    Inherits System.Windows.Forms.Form

    Friend WithEvents FixWMP As System.Windows.Forms.LinkLabel
    Friend WithEvents Prevent As System.Windows.Forms.LinkLabel
    Friend WithEvents UltimateWindowsTweaker As System.Windows.Forms.LinkLabel
    Friend WithEvents WindowsAccessPanel As System.Windows.Forms.LinkLabel
    Friend WithEvents FixWU As System.Windows.Forms.LinkLabel
    Friend WithEvents FixMSE As System.Windows.Forms.LinkLabel
    Friend WithEvents FixIE As System.Windows.Forms.LinkLabel
    Friend WithEvents FixWin As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents ietips As System.Windows.Forms.LinkLabel
    Friend WithEvents beinpc As System.Windows.Forms.LinkLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents vcom As System.Windows.Forms.PictureBox
    Friend WithEvents vdir As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents vinf As System.Windows.Forms.PictureBox
    Friend WithEvents vico As System.Windows.Forms.PictureBox
    Friend WithEvents vfol As System.Windows.Forms.PictureBox
    Friend WithEvents vdri As System.Windows.Forms.PictureBox
    Friend WithEvents vexe As System.Windows.Forms.PictureBox
    Friend WithEvents vgif As System.Windows.Forms.PictureBox
    Friend WithEvents vvbmp As System.Windows.Forms.PictureBox
    Friend WithEvents vbmp As System.Windows.Forms.PictureBox
    Friend WithEvents vavi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents vjpeg As System.Windows.Forms.PictureBox
    Friend WithEvents vxml As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel33 As System.Windows.Forms.LinkLabel
    Friend WithEvents vzip As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel34 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel35 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel36 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel37 As System.Windows.Forms.LinkLabel

End Class
