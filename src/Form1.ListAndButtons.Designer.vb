Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Nam18 As System.Windows.Forms.Label
    Friend WithEvents Nam17 As System.Windows.Forms.Label
    Friend WithEvents Nam16 As System.Windows.Forms.Label
    Friend WithEvents Nam15 As System.Windows.Forms.Label
    Friend WithEvents Nam14 As System.Windows.Forms.Label
    Friend WithEvents Nam13 As System.Windows.Forms.Label
    Friend WithEvents Nam12 As System.Windows.Forms.Label
    Friend WithEvents Nam11 As System.Windows.Forms.Label
    Friend WithEvents Nam0 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Tuki0 As System.Windows.Forms.Label
    Friend WithEvents Hi0 As System.Windows.Forms.Label
    Friend WithEvents Nam60 As System.Windows.Forms.Label
    Friend WithEvents Nam59 As System.Windows.Forms.Label
    Friend WithEvents Nam58 As System.Windows.Forms.Label
    Friend WithEvents Nam57 As System.Windows.Forms.Label
    Friend WithEvents Nam56 As System.Windows.Forms.Label
    Friend WithEvents Nam55 As System.Windows.Forms.Label
    Friend WithEvents Nam54 As System.Windows.Forms.Label
    Friend WithEvents Nam53 As System.Windows.Forms.Label
    Friend WithEvents Nam52 As System.Windows.Forms.Label
    Friend WithEvents Nam51 As System.Windows.Forms.Label
    Friend WithEvents Correct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Gakunen6 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class
