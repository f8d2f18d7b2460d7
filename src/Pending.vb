' TEMPORARY: empty shells so the build runs while the real parts are written. Each helper
' deletes its own block when its real code lands; this file goes when it is empty.

'<frmScene>
Public Class frmScene
    Inherits Form
End Class
'</frmScene>
'<frmItem>
Public Class frmItem
    Inherits Form
End Class
'</frmItem>
'<frmAnime>
Public Class frmAnime
    Inherits Form
End Class
'</frmAnime>
'<frmChickenChoose>
Public Class frmChickenChoose
    Inherits Form
End Class
'</frmChickenChoose>
'<frmBattle>
Partial Class frmBattle
    Private Sub showTalking(ByVal text As String)
    End Sub
    Private Sub showDamage2(ByVal amount As Integer)
    End Sub
    Private Sub doDamage2(ByVal amount As Integer)
    End Sub
    Private Sub doLabelCaptions()
    End Sub
End Class
'</frmBattle>
'<frmTutorial>
Partial Class frmTutorial
    Private Sub InitializeComponent()
    End Sub
End Class
'</frmTutorial>
