' Only anchors the string resources Dictionary.resx (SMARTTOOL.Dictionary) for ResourceManager(GetType(Dictionary)).
Public Class Dictionary
End Class
