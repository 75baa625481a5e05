''' <summary>
''' What the project knows of one object: the project, the object itself, its identifier in the
''' code and the window it belongs to. MyObj is the wrapper itself, so that writing
''' MyObj.MyForm sets MyForm.
''' </summary>
Public MustInherit Class ObjWrapper
    Public proj As Project
    Public obj As Object
    Public VBname As String
    Public MyForm As Forms

    Public ReadOnly Property MyObj As ObjWrapper
        Get
            Return Me
        End Get
    End Property
End Class

''' <summary>A window's wrapper; MyObjs lists the window and every object on it.</summary>
Public Class Forms
    Inherits ObjWrapper
    Public MyObjs() As ObjWrapper

    ' The designer's flags change nothing at run time.
    Sub New(ParamArray flags() As Boolean)
    End Sub
End Class

Public Class TextBoks
    Inherits ObjWrapper

    Sub New(ParamArray flags() As Boolean)
    End Sub
End Class

Public Class Memory
    Inherits ObjWrapper

    Sub New(ParamArray flags() As Boolean)
    End Sub
End Class

Public Class Label
    Inherits ObjWrapper

    Sub New(ParamArray flags() As Boolean)
    End Sub
End Class

Public Class ComboBoks
    Inherits ObjWrapper

    Sub New(ParamArray flags() As Boolean)
    End Sub
End Class

''' <summary>A useful object's wrapper, made with the object's name.</summary>
Public Class Poleznie
    Inherits ObjWrapper
    Public Name As String

    Sub New(name As String)
        Me.Name = name
    End Sub
End Class
