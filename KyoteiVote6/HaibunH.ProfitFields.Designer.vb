Partial Class HaibunH
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label197 As Label
    Friend WithEvents Label196 As Label
    Friend WithEvents Label195 As Label
    Friend WithEvents Label194 As Label
    Friend WithEvents Label193 As Label
    Friend WithEvents Label192 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents Label190 As Label
    Friend WithEvents Label189 As Label
    Friend WithEvents Label188 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents Label185 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents Label227 As Label
    Friend WithEvents Label226 As Label
    Friend WithEvents Label225 As Label
    Friend WithEvents Label224 As Label
    Friend WithEvents Label223 As Label
    Friend WithEvents Label222 As Label
    Friend WithEvents Label221 As Label
    Friend WithEvents Label220 As Label
    Friend WithEvents Label228 As Label

End Class
