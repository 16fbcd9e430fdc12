''' <summary>
''' Plain value holder for one template: id, name, owning company id, type id, image string,
''' description and visibility flag. Each setter writes only when the new value differs. For
''' strings, VB treats Nothing and "" as equal, so assigning "" over a Nothing field leaves it
''' Nothing. The three-argument constructor fills Name, TypeId and CompanyId and leaves Id 0,
''' IsPublic False and the two other strings Nothing. Copy builds a new instance field by field.
''' TemplateCompanyControl relies on this to hand each tile its own snapshot while it keeps mutating
''' a single working Template.
''' </summary>
Public Class Template
    Private _Id As Integer
    Private _Name As String
    Private _CompanyId As String
    Private _TypeId As Integer
    Private _Imange As String
    Private _Description As String
    Private _IsPublic As Boolean

    Public Property Id As Integer
        Get
            Return _Id
        End Get
        Set(value As Integer)
            If value <> _Id Then
                _Id = value
            End If
        End Set
    End Property

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            If value <> _Name Then
                _Name = value
            End If
        End Set
    End Property

    Public Property CompanyId As String
        Get
            Return _CompanyId
        End Get
        Set(value As String)
            If value <> _CompanyId Then
                _CompanyId = value
            End If
        End Set
    End Property

    Public Property TypeId As Integer
        Get
            Return _TypeId
        End Get
        Set(value As Integer)
            If value <> _TypeId Then
                _TypeId = value
            End If
        End Set
    End Property

    Public Property Imange As String
        Get
            Return _Imange
        End Get
        Set(value As String)
            If value <> _Imange Then
                _Imange = value
            End If
        End Set
    End Property

    Public Property Description As String
        Get
            Return _Description
        End Get
        Set(value As String)
            If value <> _Description Then
                _Description = value
            End If
        End Set
    End Property

    Public Property IsPublic As Boolean
        Get
            Return _IsPublic
        End Get
        Set(value As Boolean)
            If value <> _IsPublic Then
                _IsPublic = value
            End If
        End Set
    End Property

    Public Sub New()
    End Sub

    Public Sub New(name As String, typeId As Integer, companyId As String)
        _Name = name
        _TypeId = typeId
        _CompanyId = companyId
    End Sub

    Public Function Copy() As Template
        Dim tpl As New Template
        tpl._Id = _Id
        tpl._Name = _Name
        tpl._TypeId = _TypeId
        tpl._CompanyId = _CompanyId
        tpl._Imange = _Imange
        tpl._IsPublic = _IsPublic
        tpl._Description = _Description
        Return tpl
    End Function
End Class
