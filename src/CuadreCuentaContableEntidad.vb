''' <summary>
''' Holds one row of an accounting-account reconciliation: the account text, its code split into
''' chapter, group, account, subaccount, currency and analytic parts, a cutoff date, and the amounts
''' being compared. Each property only reads or writes its own private field, with no checks and no
''' calculation. MDiferencia is therefore never derived here from MBalance and MCentral, so whoever
''' fills the row must set it. The department description is reached only through the property
''' MDifereDescripcionDepartamentoncia, so any binding or mapping by name must use that exact name.
''' </summary>
Public Class CuadreCuentaContableEntidad

    ''' <summary>
    ''' String fields start as Nothing until set, so readers of a half-filled row must allow for
    ''' Nothing, not an empty string.
    ''' </summary>
    Private m_CodEnvio As String
    ''' <summary>
    ''' Starts as DateTime.MinValue when never assigned, which is a valid date that a query or
    ''' display will not reject on its own.
    ''' </summary>
    Private m_FechaCorte As DateTime
    Private m_Cuenta As String
    Private m_CuentaAnalitica As String
    ''' <summary>
    ''' Decimal amounts start at 0, so a row that was never filled cannot be told apart from a real
    ''' zero amount.
    ''' </summary>
    Private m_Monto As Decimal
    Private m_CodCapitulo As String
    Private m_CodGrupo As String
    Private m_CodCuenta As String
    Private m_CodSubCuenta As String
    Private m_CodMoneda As String
    Private m_CodAnalitica As String
    Private m_Descripcion As String
    ''' <summary>
    ''' MBalance, MCentral and MDiferencia are stored independently, and nothing keeps MDiferencia
    ''' consistent with the other two. For example, setting MBalance to 100 and MCentral to 90
    ''' leaves MDiferencia at 0 until it is set.
    ''' </summary>
    Private m_MBalance As Decimal
    Private m_MCentral As Decimal
    Private m_MDiferencia As Decimal
    ''' <summary>
    ''' The department code and its description are separate fields, and nothing checks that they
    ''' belong together.
    ''' </summary>
    Private m_CodDepartamento As String
    Private m_DescripcionDepartamento As String

    Public Property CodEnvio() As String
        Get
            Return m_CodEnvio
        End Get
        Set(ByVal value As String)
            m_CodEnvio = value
        End Set
    End Property

    Public Property FechaCorte() As DateTime
        Get
            Return m_FechaCorte
        End Get
        Set(ByVal value As DateTime)
            m_FechaCorte = value
        End Set
    End Property

    Public Property Cuenta() As String
        Get
            Return m_Cuenta
        End Get
        Set(ByVal value As String)
            m_Cuenta = value
        End Set
    End Property

    Public Property CuentaAnalitica() As String
        Get
            Return m_CuentaAnalitica
        End Get
        Set(ByVal value As String)
            m_CuentaAnalitica = value
        End Set
    End Property

    Public Property Monto() As Decimal
        Get
            Return m_Monto
        End Get
        Set(ByVal value As Decimal)
            m_Monto = value
        End Set
    End Property

    Public Property CodCapitulo() As String
        Get
            Return m_CodCapitulo
        End Get
        Set(ByVal value As String)
            m_CodCapitulo = value
        End Set
    End Property

    Public Property CodGrupo() As String
        Get
            Return m_CodGrupo
        End Get
        Set(ByVal value As String)
            m_CodGrupo = value
        End Set
    End Property

    Public Property CodCuenta() As String
        Get
            Return m_CodCuenta
        End Get
        Set(ByVal value As String)
            m_CodCuenta = value
        End Set
    End Property

    Public Property CodSubCuenta() As String
        Get
            Return m_CodSubCuenta
        End Get
        Set(ByVal value As String)
            m_CodSubCuenta = value
        End Set
    End Property

    Public Property CodMoneda() As String
        Get
            Return m_CodMoneda
        End Get
        Set(ByVal value As String)
            m_CodMoneda = value
        End Set
    End Property

    Public Property CodAnalitica() As String
        Get
            Return m_CodAnalitica
        End Get
        Set(ByVal value As String)
            m_CodAnalitica = value
        End Set
    End Property

    Public Property Descripcion() As String
        Get
            Return m_Descripcion
        End Get
        Set(ByVal value As String)
            m_Descripcion = value
        End Set
    End Property

    Public Property MBalance() As Decimal
        Get
            Return m_MBalance
        End Get
        Set(ByVal value As Decimal)
            m_MBalance = value
        End Set
    End Property

    Public Property MCentral() As Decimal
        Get
            Return m_MCentral
        End Get
        Set(ByVal value As Decimal)
            m_MCentral = value
        End Set
    End Property

    Public Property MDiferencia() As Decimal
        Get
            Return m_MDiferencia
        End Get
        Set(ByVal value As Decimal)
            m_MDiferencia = value
        End Set
    End Property

    Public Property CodDepartamento() As String
        Get
            Return m_CodDepartamento
        End Get
        Set(ByVal value As String)
            m_CodDepartamento = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only accessor for m_DescripcionDepartamento, and it is not tied to MDiferencia
    ''' despite the similar name.
    ''' </summary>
    Public Property MDifereDescripcionDepartamentoncia() As String
        Get
            Return m_DescripcionDepartamento
        End Get
        Set(ByVal value As String)
            m_DescripcionDepartamento = value
        End Set
    End Property
End Class
