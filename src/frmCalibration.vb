''' <summary>
''' Declares a class with no members, visible only inside its assembly.
''' </summary>
Friend Class frmCalibration

End Class
