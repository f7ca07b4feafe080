''' <summary>
''' The form ProgramPEM_Click shows, non-modal, after programming ZP011 or CP0001.
''' </summary>
Public Class TorlelioSpecial
    Inherits Form
End Class
