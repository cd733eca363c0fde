' Stand-ins for Telerik's AJAX controls, which no registry serves. They build on the
' framework's own controls and only render what they hold: postbacks are full page posts.

''' <summary>Holds markup with code blocks; renders its content as it is.</summary>
Public Class RadCodeBlock
    Inherits Control
End Class

''' <summary>Holds client script; renders its content as it is.</summary>
Public Class RadScriptBlock
    Inherits Control
End Class

''' <summary>The page's script manager.</summary>
Public Class RadScriptManager
    Inherits ScriptManager
End Class

''' <summary>Ajaxifies nothing here; keeps the attributes it is given.</summary>
Public Class RadAjaxManager
    Inherits WebControl
End Class

''' <summary>A panel whose postbacks are full page posts here.</summary>
Public Class RadAjaxPanel
    Inherits Panel
End Class
