''' <summary>
''' Keeps per-project custom field values for assignments and tasks, each keyed by an integer id,
''' and stores them as XML either in a local file or through WebServiceManager under the config name
''' CustomFields. Save hands the object to XmlSerializer, which writes the Project root and calls
''' WriteXml. Load deserializes, which calls ReadXml, then checks the stored project id against the
''' caller's. The root writes an id attribute and two wrapper elements, Assigments then Tasks. Both
''' entry classes map element names to their public properties by reflection, so adding or renaming
''' a property changes the file format.
''' </summary>
<Xml.Serialization.XmlRoot("Project")> _
Public Class XMLCustomFields
  Implements Xml.Serialization.IXmlSerializable

  Private Tasks As New Generic.Dictionary(Of Integer, XMLTaskCustomFields)
  Private Assigments As New Generic.Dictionary(Of Integer, XMLAssigmentCustomFields)

  ''' <summary>
  ''' Get-or-create: an unknown index creates an empty XMLTaskCustomFields and stores it, so merely
  ''' reading Task(7) adds task 7 to the next Save, and a second read returns the same instance.
  ''' </summary>
  Public ReadOnly Property Task(ByVal index As Integer) As XMLTaskCustomFields
    Get
      Dim task_ As XMLTaskCustomFields = Nothing
      Tasks.TryGetValue(index, task_)
      If task_ Is Nothing Then
        task_ = New XMLTaskCustomFields(index)
        Tasks(index) = task_
      End If
      Return task_
    End Get
  End Property

  ''' <summary>
  ''' Default property, so fields(5) means fields.Assigment(5); like Task, the first read creates
  ''' and stores an entry.
  ''' </summary>
  Default Public ReadOnly Property Assigment(ByVal index As Integer) As XMLAssigmentCustomFields
    Get
      Dim assigment_ As XMLAssigmentCustomFields = Nothing
      Assigments.TryGetValue(index, assigment_)
      If assigment_ Is Nothing Then
        assigment_ = New XMLAssigmentCustomFields(index)
        Assigments(index) = assigment_
      End If
      Return assigment_
    End Get
  End Property

  Private _FileName As String
  ''' <summary>
  ''' Set by the constructor and by Load; Save writes here when settings are kept locally.
  ''' </summary>
  Public Property FileName() As String
    Get
      Return Me._FileName
    End Get
    Private Set(ByVal value As String)
      Me._FileName = value
    End Set
  End Property

  Private _ProjectId As String
  ''' <summary>
  ''' Written as the root id attribute; Load compares it with the caller's project id.
  ''' </summary>
  Public Property ProjectId() As String
    Get
      Return Me._ProjectId
    End Get
    Private Set(ByVal value As String)
      Me._ProjectId = value
    End Set
  End Property

  Sub New(ByVal filename As String, ByVal projId As String)
    Me.FileName = filename
    Me.ProjectId = projId
  End Sub

  ''' <summary>
  ''' XmlSerializer needs this parameterless constructor to create the instance before calling
  ''' ReadXml; FileName and ProjectId stay Nothing.
  ''' </summary>
  Sub New()
  End Sub

  Sub Save()
    Dim writer As New IO.StringWriter()
    ' Because the class implements IXmlSerializable, the serializer writes the Project root
    ' element itself and calls WriteXml only for its content.
    Dim xmlSerializer As New Xml.Serialization.XmlSerializer(Me.GetType())
    xmlSerializer.Serialize(writer, Me)

    ' The text is serialized once above so the same string can go to either destination; in web
    ' mode FileName is not used.
    If SM.IsSettingsInWeb Then
      'Send settings to web server
      WebServiceManager.SaveConfig("CustomFields", writer.ToString, "")
    Else
      ' Creates the folder on first save so WriteAllText does not fail on a missing directory; an
      ' existing file is overwritten.
      If Not IO.Directory.Exists(IO.Path.GetDirectoryName(Me.FileName)) Then
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Me.FileName))
      End If
      IO.File.WriteAllText(Me.FileName, writer.ToString)
    End If
  End Sub

  ''' <summary>
  ''' Gets the XML text from the web store or from filename, deserializes it and binds it to projId.
  ''' A missing remote config, a missing file and a file of another project all surface as
  ''' FileNotFoundException.
  ''' </summary>
  Shared Function Load(ByVal filename As String, ByVal projId As String) As XMLCustomFields
    Dim fileContent As String
    ' If settings must be read from web server
    If SM.IsSettingsInWeb Then
      If WebServiceManager.isConfExist("CustomFields", "") Then
        'Get setting content from web
        fileContent = WebServiceManager.LoadConfigText("CustomFields", "")
      Else
        Throw New IO.FileNotFoundException
      End If
    Else
      'Read settings from HDD Project dir
      If PPInterop.application.ActiveProject.Path Is Nothing Then
        Throw New IO.FileNotFoundException
      Else

        ' With the folder present, a missing file surfaces from ReadAllText as
        ' FileNotFoundException rather than DirectoryNotFoundException, matching the other
        ' branches.
        If Not IO.Directory.Exists(IO.Path.GetDirectoryName(filename)) Then
          IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(filename))
        End If
        fileContent = IO.File.ReadAllText(filename)
      End If
    End If

    Dim result As XMLCustomFields = Nothing
    Dim reader As New IO.StringReader(fileContent)
    Dim xmlSerializer As New Xml.Serialization.XmlSerializer(GetType(XMLCustomFields))
    result = CType(xmlSerializer.Deserialize(reader), XMLCustomFields)
    ' Set from the argument even when the text came from the web, so a later local Save writes to
    ' that path.
    result.FileName = filename
    ' A stored id other than 0 that differs from projId rejects the file: stored "12" with projId
    ' "15" throws, stored "15" passes.
    If result.ProjectId <> 0 And result.ProjectId <> projId Then Throw New System.IO.FileNotFoundException
    ' A stored id of 0 adopts projId, so the next Save writes projId.
    If result.ProjectId = 0 Then result.ProjectId = projId
    Return result
  End Function

  Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
    Return Nothing
  End Function

  ''' <summary>
  ''' Reads the layout WriteXml produces: the id attribute, then an Assigments element, then a Tasks
  ''' element, in that order; changing the order in one method alone breaks loading.
  ''' </summary>
  Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
    Me.ProjectId = reader.GetAttribute("id")
    ' On an empty root no children are read and neither dictionary is cleared, so existing entries
    ' remain.
    Dim wasEmpty As Boolean = reader.IsEmptyElement
    reader.ReadStartElement()

    If Not wasEmpty Then

      'rAss
      Me.Assigments.Clear()
      Dim wasEmptyRes As Boolean = reader.IsEmptyElement
      ' Throws XmlException when the next element is not Assigments.
      reader.ReadStartElement(NameOf(Me.Assigments))
      If Not wasEmptyRes Then
        While reader.NodeType = Xml.XmlNodeType.Element And reader.Name = "Assigment"
          ' FromXml consumes the child's start tag and fields but leaves its end tag.
          Dim more As XMLAssigmentCustomFields = XMLAssigmentCustomFields.FromXml(reader)
          ' Keyed by the child's id attribute; two children with the same id make Add throw
          ' ArgumentException.
          Me.Assigments.Add(more.AssigmentId, more)
          ' Consumes that end tag; a self-closing child has none, because ReadStartElement already
          ' moved past it.
          If reader.NodeType = Xml.XmlNodeType.EndElement Then reader.ReadEndElement()
        End While
        reader.ReadEndElement()
      End If

      Me.Tasks.Clear()
      Dim wasEmptyRes1 As Boolean = reader.IsEmptyElement
      reader.ReadStartElement(NameOf(Me.Tasks))
      If Not wasEmptyRes1 Then
        While reader.NodeType = Xml.XmlNodeType.Element And reader.Name = "Task"
          Dim more As XMLTaskCustomFields = XMLTaskCustomFields.FromXml(reader)
          Me.Tasks.Add(more.TaskId, more)
          If reader.NodeType = Xml.XmlNodeType.EndElement Then reader.ReadEndElement()
        End While
        reader.ReadEndElement()
      End If

    End If

  End Sub

  ''' <summary>
  ''' Writes only the content inside the Project root that XmlSerializer has already opened; each
  ''' entry writes its own attributes and fields inside its Assigment or Task element.
  ''' </summary>
  Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml

    writer.WriteAttributeString("id", Me.ProjectId)

    ' Both wrappers are written even when empty, because ReadXml always expects both.
    writer.WriteStartElement(NameOf(Me.Assigments))
    For Each key In Me.Assigments.Keys
      writer.WriteStartElement("Assigment")
      Me.Assigments(key).WriteXml(writer)
      writer.WriteEndElement()
    Next
    writer.WriteEndElement()

    writer.WriteStartElement(NameOf(Me.Tasks))
    For Each key In Me.Tasks.Keys
      writer.WriteStartElement("Task")
      Me.Tasks(key).WriteXml(writer)
      writer.WriteEndElement()
    Next
    writer.WriteEndElement()
  End Sub

End Class

''' <summary>
''' Holds one task's custom fields; element names equal property names.
''' </summary>
<Xml.Serialization.XmlRoot("Task")> _
Public Class XMLTaskCustomFields
  Implements Xml.Serialization.IXmlSerializable

  Private _TaskId As Integer
  Public Property TaskId() As Integer
    Get
      Return Me._TaskId
    End Get
    Private Set(ByVal value As Integer)
      Me._TaskId = value
    End Set
  End Property

  Private _CalcMode As Integer
  Public Property CalcMode() As Integer
    Get
      Return Me._CalcMode
    End Get
    Set(ByVal value As Integer)
      Me._CalcMode = value
    End Set
  End Property

  Private _ExportedValues As Specialized.NameValueCollection
  ''' <summary>
  ''' Written as nested item elements with a key attribute; Nothing and an empty collection both
  ''' give an empty element, which reads back as Nothing.
  ''' </summary>
  Public Property ExportedValues() As Specialized.NameValueCollection
    Get
      Return Me._ExportedValues
    End Get
    Set(ByVal value As Specialized.NameValueCollection)
      Me._ExportedValues = value
    End Set
  End Property

  Sub New(ByVal TaskId As Integer)
    Me.TaskId = TaskId
  End Sub

  ''' <summary>
  ''' Only FromXml uses this, so other code must supply a task id.
  ''' </summary>
  Private Sub New()

  End Sub

  ''' <summary>
  ''' Parses an entry in place from the reader's current position.
  ''' </summary>
  Public Shared Function FromXml(reader As System.Xml.XmlReader) As XMLTaskCustomFields
    Dim result As New XMLTaskCustomFields
    result.ReadXml(reader)
    Return result
  End Function

  Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
    Return Nothing
  End Function

  Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
    ' The id attribute must be read before ReadStartElement moves the reader off the element.
    Me.TaskId = reader.GetAttribute("id")
    Dim wasEmpty As Boolean = reader.IsEmptyElement

    reader.ReadStartElement()
    If Not wasEmpty Then
      ' Ends at the first non-element node, normally the entry's end tag.
      Do While reader.NodeType = Xml.XmlNodeType.Element

        Dim fieldName As String = reader.Name
        ' Each element name must match a public property; an unknown name leaves propInfo Nothing
        ' and the next line throws.
        Dim propInfo As System.Reflection.PropertyInfo = Me.GetType().GetProperty(fieldName)

        If propInfo.PropertyType.Equals(GetType(Specialized.NameValueCollection)) Then
          Dim wasEmptyVar As Boolean = reader.IsEmptyElement
          reader.ReadStartElement()
          If Not wasEmptyVar Then
            Dim collection As New Specialized.NameValueCollection
            Do While reader.NodeType = Xml.XmlNodeType.Element
              Dim key As String = reader.GetAttribute("key")
              Dim value As String = reader.ReadElementString()
              ' NameValueCollection.Add appends to an existing key, so items a=1 and a=2 leave one
              ' key whose value is "1,2".
              collection.Add(key, value)
            Loop
            propInfo.SetValue(Me, collection, Nothing)
            reader.ReadEndElement()
          Else
            propInfo.SetValue(Me, Nothing, Nothing)
          End If

        Else
          Dim value As String = reader.ReadElementString()
          ' Text is converted to the property's type, for example "3" to Integer 3; text that does
          ' not parse throws.
          propInfo.SetValue(Me, Convert.ChangeType(value, propInfo.PropertyType), Nothing)
        End If

      Loop
    End If
  End Sub

  Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
    writer.WriteAttributeString("id", Me.TaskId)

    ' Every public instance property becomes an element, including ones added later.
    Dim properties() As System.Reflection.PropertyInfo = Me.GetType().GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.GetProperty Or Reflection.BindingFlags.SetProperty)
    For Each pInfo In properties
      If pInfo.PropertyType.Equals(GetType(Specialized.NameValueCollection)) Then
        writer.WriteStartElement(pInfo.Name)

        Dim entry As Specialized.NameValueCollection = CType(pInfo.GetValue(Me, Nothing), Specialized.NameValueCollection)
        If entry IsNot Nothing Then
          For Each key In entry.AllKeys
            writer.WriteStartElement("item")
            writer.WriteAttributeString("key", key)
            ' Each key is written once; entry(key) joins several values with commas.
            writer.WriteString(entry(key))
            writer.WriteEndElement()
          Next
        End If
        writer.WriteEndElement()
      Else
        ' Written as text and parsed back by Convert.ChangeType in ReadXml, so each property type
        ' must convert both ways.
        writer.WriteElementString(pInfo.Name, pInfo.GetValue(Me, Nothing))
      End If
    Next
  End Sub

End Class

''' <summary>
''' Holds one assignment's scalar custom fields, written and read by reflection like
''' XMLTaskCustomFields.
''' </summary>
<Xml.Serialization.XmlRoot("Assigment")> _
Public Class XMLAssigmentCustomFields
  Implements Xml.Serialization.IXmlSerializable

  Private _AssigmentId As Integer

  ''' <summary>
  ''' Key in XMLCustomFields.Assigments and the id attribute; settable only inside the class.
  ''' </summary>
  Public Property AssigmentId() As Integer
    Get
      Return Me._AssigmentId
    End Get
    Private Set(ByVal value As Integer)
      Me._AssigmentId = value
    End Set
  End Property

  Private _NormCode As String
  Public Property NormCode() As String
    Get
      Return Me._NormCode
    End Get
    Set(ByVal value As String)
      Me._NormCode = value
    End Set
  End Property

  Private _FixedExpense As Double
  Public Property FixedExpense() As Double
    Get
      Return Me._FixedExpense
    End Get
    Set(ByVal value As Double)
      Me._FixedExpense = value
    End Set
  End Property

  Private _Productivity As Double
  Public Property Productivity() As Double
    Get
      Return Me._Productivity
    End Get
    Set(ByVal value As Double)
      Me._Productivity = value
    End Set
  End Property

  Private _Rate As Double
  Public Property Rate() As Double
    Get
      Return Me._Rate
    End Get
    Set(ByVal value As Double)
      Me._Rate = value
    End Set
  End Property

  Private _Quantity As Integer
  Public Property Quantity() As Integer
    Get
      Return Me._Quantity
    End Get
    Set(ByVal value As Integer)
      Me._Quantity = value
    End Set
  End Property

  Private _Utilization As Single
  Public Property Utilization() As Single
    Get
      Return Me._Utilization
    End Get
    Set(ByVal value As Single)
      Me._Utilization = value
    End Set
  End Property

  Private _Correction As Single
  Public Property Correction() As Single
    Get
      Return Me._Correction
    End Get
    Set(ByVal value As Single)
      Me._Correction = value
    End Set
  End Property


  Private _ActualMode As String
  Public Property ActualMode() As String
    Get
      Return Me._ActualMode
    End Get
    Set(ByVal value As String)
      Me._ActualMode = value
    End Set
  End Property

  Sub New(ByVal AssigmentId As Integer)
    Me.AssigmentId = AssigmentId
  End Sub

  Private Sub New()

  End Sub

  Public Shared Function FromXml(reader As System.Xml.XmlReader) As XMLAssigmentCustomFields
    Dim result As New XMLAssigmentCustomFields
    result.ReadXml(reader)
    Return result
  End Function

  Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
    Return Nothing
  End Function

  Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
    ' Read before ReadStartElement, which moves the reader past the attributes.
    Me.AssigmentId = reader.GetAttribute("id")
    Dim wasEmpty As Boolean = reader.IsEmptyElement

    reader.ReadStartElement()
    If Not wasEmpty Then
      Do While reader.NodeType = Xml.XmlNodeType.Element
        Dim fieldName As String = reader.Name
        Dim value As String = reader.ReadElementString()
        Dim propInfo As System.Reflection.PropertyInfo = Me.GetType().GetProperty(fieldName)
        ' Converts to the property's type: Quantity "4" becomes Integer 4; an element with no
        ' matching property leaves propInfo Nothing and throws here.
        propInfo.SetValue(Me, Convert.ChangeType(value, propInfo.PropertyType), Nothing)
      Loop
    End If
  End Sub

  Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
    writer.WriteAttributeString("id", Me.AssigmentId)

    Dim properties() As System.Reflection.PropertyInfo = Me.GetType().GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.GetProperty Or Reflection.BindingFlags.SetProperty)
    For Each pInfo In properties
      ' CanWrite is true for any property with a setter, private ones included, so only get-only
      ' properties are skipped.
      If pInfo.CanWrite Then
        writer.WriteElementString(pInfo.Name, pInfo.GetValue(Me, Nothing))
      End If
    Next
  End Sub
End Class
