''' <summary>
''' Describes one validation error found in a loaded file: the table and file it concerns, the cell
''' position and value, and a text description, plus the entity and send code it belongs to. The
''' properties are plain field wrappers. The only constructor fills the file-level fields, fixes
''' Tipo at 6 and loads an icon image from disk. Because no parameterless constructor is declared,
''' every instance is created through that path. Cell-level fields such as Fila, Columna, TipoDato
''' and DescripcionCampo stay Nothing unless set afterward.
''' </summary>
Public Class ErrorArchivoEntidad

    ''' <summary>
    ''' Raw icon file bytes, kept in memory so a grid can show the image without reading the file
    ''' again.
    ''' </summary>
    Private m_Imagen As Byte()
    Private m_NombreTabla As String
    Private m_DescripcionTabla As String
    Private m_NombreArchivo As String
    Private m_TipoDato As String
    Private m_Valor As String
    ''' <summary>
    ''' Row and column are stored as text, so they are not checked or sorted as numbers.
    ''' </summary>
    Private m_Fila As String
    Private m_Columna As String
    Private m_DescripcionCampo As String
    Private m_DescripcionError As String
    ''' <summary>
    ''' A short error category code. The constructor below always sets 6, and any other value must
    ''' be assigned through the property.
    ''' </summary>
    Private m_Tipo As Int16
    Private m_cEntidad As Integer
    Private m_cCodigoEntidad As String
    Private m_cTipoEntidad As String
    Private m_CodigoEnvio As String

    ''' <summary>
    ''' Returns the stored array itself, not a copy, so a caller that edits its bytes changes this
    ''' object's image.
    ''' </summary>
    Public Property Imagen() As Byte()
        Get
            Return m_Imagen
        End Get
        Set(ByVal value As Byte())
            m_Imagen = value
        End Set
    End Property

    Public Property NombreTabla() As String
        Get
            Return m_NombreTabla
        End Get
        Set(ByVal value As String)
            m_NombreTabla = value
        End Set
    End Property

    Public Property DescripcionTabla() As String
        Get
            Return m_DescripcionTabla
        End Get
        Set(ByVal value As String)
            m_DescripcionTabla = value
        End Set
    End Property

    Public Property NombreArchivo() As String
        Get
            Return m_NombreArchivo
        End Get
        Set(ByVal value As String)
            m_NombreArchivo = value
        End Set
    End Property

    Public Property TipoDato() As String
        Get
            Return m_TipoDato
        End Get
        Set(ByVal value As String)
            m_TipoDato = value
        End Set
    End Property

    Public Property Valor() As String
        Get
            Return m_Valor
        End Get
        Set(ByVal value As String)
            m_Valor = value
        End Set
    End Property

    Public Property Fila() As String
        Get
            Return m_Fila
        End Get
        Set(ByVal value As String)
            m_Fila = value
        End Set
    End Property

    Public Property Columna() As String
        Get
            Return m_Columna
        End Get
        Set(ByVal value As String)
            m_Columna = value
        End Set
    End Property

    Public Property DescripcionCampo() As String
        Get
            Return m_DescripcionCampo
        End Get
        Set(ByVal value As String)
            m_DescripcionCampo = value
        End Set
    End Property

    Public Property DescripcionError() As String
        Get
            Return m_DescripcionError
        End Get
        Set(ByVal value As String)
            m_DescripcionError = value
        End Set
    End Property

    Public Property Tipo() As Int16
        Get
            Return m_Tipo
        End Get
        Set(ByVal value As Int16)
            m_Tipo = value
        End Set
    End Property

    Public Property cEntidad() As Integer
        Get
            Return m_cEntidad
        End Get
        Set(ByVal value As Integer)
            m_cEntidad = value
        End Set
    End Property

    Public Property cCodigoEntidad() As String
        Get
            Return m_cCodigoEntidad
        End Get
        Set(ByVal value As String)
            m_cCodigoEntidad = value
        End Set
    End Property

    Public Property cTipoEntidad() As String
        Get
            Return m_cTipoEntidad
        End Get
        Set(ByVal value As String)
            m_cTipoEntidad = value
        End Set
    End Property

    Public Property CodigoEnvio() As String
        Get
            Return m_CodigoEnvio
        End Get
        Set(ByVal value As String)
            m_CodigoEnvio = value
        End Set
    End Property

    ''' <summary>
    ''' A file-level error (Tipo 6): it names no cell, so the entity's sigla goes into Valor; the
    ''' grid shows it with the error icon.
    ''' </summary>
    Public Sub New(ByVal NombreTabla As String, ByVal DescripcionTabla As String, ByVal NombreArchivo As String, ByVal cEntidad As Integer, ByVal DescripcionError As String, ByVal Valor As String, ByVal cCodigoEntidad As String, ByVal cTipoEntidad As String, ByVal CodigoEnvio As String)
        m_NombreTabla = NombreTabla
        m_DescripcionTabla = DescripcionTabla
        m_NombreArchivo = NombreArchivo
        m_cEntidad = cEntidad
        m_DescripcionError = DescripcionError
        m_Valor = Valor
        m_cCodigoEntidad = cCodigoEntidad
        m_cTipoEntidad = cTipoEntidad
        m_CodigoEnvio = CodigoEnvio
        ' Fixes the category for every object built through this constructor, since no constructor
        ' parameter sets Tipo.
        m_Tipo = 6
        ' Reads the icon from an imagenes folder under the global project path each time an error
        ' is created. If the file is missing or unreadable, ReadAllBytes throws, the constructor
        ' fails, and no error object is produced.
        m_Imagen = IO.File.ReadAllBytes(strRutaProyectoGlobal & "\imagenes\Error.ico")
    End Sub
End Class
