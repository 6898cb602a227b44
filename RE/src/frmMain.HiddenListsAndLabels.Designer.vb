Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label523 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Label525 As System.Windows.Forms.Label
    Friend WithEvents Label526 As System.Windows.Forms.Label
    Friend WithEvents Label548 As System.Windows.Forms.Label
    Friend WithEvents Label549 As System.Windows.Forms.Label
    Friend WithEvents Label550 As System.Windows.Forms.Label
    Friend WithEvents Label551 As System.Windows.Forms.Label
    Friend WithEvents Label552 As System.Windows.Forms.Label
    Friend WithEvents Label553 As System.Windows.Forms.Label
    Friend WithEvents Label554 As System.Windows.Forms.Label
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label555 As System.Windows.Forms.Label
    Friend WithEvents Label556 As System.Windows.Forms.Label
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
End Class
