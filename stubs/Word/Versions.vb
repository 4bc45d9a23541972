' The interop namespaces of each Word release the program tries, newest first: each Application is the stand-in word
' processor (Documento.vb) reporting its own release number, and makes documents of its own Document class; CreateObject finds
' each release's ApplicationClass by its ProgId (Word.Application.8 to Word.Application.12).

Namespace Global.word97
    ''' <summary>Word 97.</summary>
    Public Class Application
        Inherits Global.Word.Aplicacion

        Public Sub New()
            MyBase.New("8.0")
        End Sub

        Protected Friend Overrides Function Novo_documento() As Global.Word.Documento
            Return New DocumentClass
        End Function
    End Class

    <System.Runtime.InteropServices.ProgId("Word.Application.8")>
    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Document
        Inherits Global.Word.Documento
    End Class

    Public Class DocumentClass
        Inherits Document
    End Class

    Public Enum WdStoryType
        wdMainTextStory = 1
    End Enum

    Public Enum WdCollapseDirection
        wdCollapseEnd = 0
        wdCollapseStart = 1
    End Enum
End Namespace

Namespace Global.word2000
    ''' <summary>Word 2000.</summary>
    Public Class Application
        Inherits Global.Word.Aplicacion

        Public Sub New()
            MyBase.New("9.0")
        End Sub

        Protected Friend Overrides Function Novo_documento() As Global.Word.Documento
            Return New DocumentClass
        End Function
    End Class

    <System.Runtime.InteropServices.ProgId("Word.Application.9")>
    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Document
        Inherits Global.Word.Documento
    End Class

    Public Class DocumentClass
        Inherits Document
    End Class

    Public Enum WdStoryType
        wdMainTextStory = 1
    End Enum

    Public Enum WdCollapseDirection
        wdCollapseEnd = 0
        wdCollapseStart = 1
    End Enum
End Namespace

Namespace Global.word2002
    ''' <summary>Word 2002 (XP).</summary>
    Public Class Application
        Inherits Global.Word.Aplicacion

        Public Sub New()
            MyBase.New("10.0")
        End Sub

        Protected Friend Overrides Function Novo_documento() As Global.Word.Documento
            Return New DocumentClass
        End Function
    End Class

    <System.Runtime.InteropServices.ProgId("Word.Application.10")>
    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Document
        Inherits Global.Word.Documento
    End Class

    Public Class DocumentClass
        Inherits Document
    End Class

    Public Enum WdStoryType
        wdMainTextStory = 1
    End Enum

    Public Enum WdCollapseDirection
        wdCollapseEnd = 0
        wdCollapseStart = 1
    End Enum
End Namespace

Namespace Global.word2003
    ''' <summary>Word 2003.</summary>
    Public Class Application
        Inherits Global.Word.Aplicacion

        Public Sub New()
            MyBase.New("11.0")
        End Sub

        Protected Friend Overrides Function Novo_documento() As Global.Word.Documento
            Return New DocumentClass
        End Function
    End Class

    <System.Runtime.InteropServices.ProgId("Word.Application.11")>
    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Document
        Inherits Global.Word.Documento
    End Class

    Public Class DocumentClass
        Inherits Document
    End Class

    Public Enum WdStoryType
        wdMainTextStory = 1
    End Enum

    Public Enum WdCollapseDirection
        wdCollapseEnd = 0
        wdCollapseStart = 1
    End Enum
End Namespace

Namespace Global.Microsoft.Office.Interop.Word
    Public Class _Application
        Inherits Global.Word.Aplicacion

        Public Sub New()
            MyBase.New("12.0")
        End Sub
    End Class

    ''' <summary>Word 2007.</summary>
    Public Class Application
        Inherits _Application

        Protected Friend Overrides Function Novo_documento() As Global.Word.Documento
            Return New DocumentClass
        End Function
    End Class

    <System.Runtime.InteropServices.ProgId("Word.Application.12")>
    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Document
        Inherits Global.Word.Documento
    End Class

    Public Class DocumentClass
        Inherits Document
    End Class

    ''' <summary>
    ''' Word's WdStoryType has many story types, but this stub defines only the main text story.
    ''' </summary>
    Public Enum WdStoryType
        wdMainTextStory = 1
    End Enum

    Public Enum WdCollapseDirection
        wdCollapseEnd = 0
        wdCollapseStart = 1
    End Enum
End Namespace
