' Pairs an SQL column type name with a Russian display label and supplies a fixed list of six such
' pairs for list controls. The shared string properties return property names, which a combo box
' can use as its ValueMember and DisplayMember.
Imports System.ComponentModel

Public Class FieldType
    Public ReadOnly Property NameEn As String
        Get
            Return _nameEn
        End Get
    End Property

    Public ReadOnly Property NameRu As String
        Get
            Return _nameRu
        End Get
    End Property

    Sub New(nameEn As String, nameRu As String)
        _nameEn = nameEn
        _nameRu = nameRu
    End Sub

    ''' <summary>
    ''' Builds a new list on every call, so each caller gets its own copy to bind and change.
    ''' </summary>
    Public Shared Function GetList() As BindingList(Of FieldType)
        Return New BindingList(Of FieldType) From {
            New FieldType("NVARCHAR(max)", "Текст"),
            New FieldType("NVARCHAR(50)", "Текст(50 символов)"),
           New FieldType("INT", "Целое число"),
            New FieldType("REAL", "Число"),
            New FieldType("BIT", "Флаг"),
            New FieldType("DATETIME", "Дата")
       }
    End Function

    ''' <summary>
    ''' Returns the name of the NameEn property rather than a value, so renaming that property also
    ''' requires changing this string.
    ''' </summary>
    Public Shared ReadOnly Property GetValueStr As String
        Get
            Return "NameEn"
        End Get
    End Property

    Public Shared ReadOnly Property GetDisplayStr As String
        Get
            Return "NameRu"
        End Get
    End Property
    Private _nameEn As String
    Private _nameRu As String
End Class
