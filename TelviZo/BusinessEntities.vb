Imports System.Configuration
Imports System.Globalization

Namespace TelviZo.BusinessEntities

    ''' <summary>
    ''' Settings of the running program, shared by every screen.
    ''' </summary>
    Public NotInheritable Class General

        Private Shared _conexion As String

        ''' <summary>
        ''' Connection string, in the form Server=…;Database=…;User ID=…;Password=… that Npgsql
        ''' and SqlClient both accept. Until the host sets it, it is read from the host's config
        ''' entry connectionStrings "Conexion".
        ''' </summary>
        Public Shared Property Conexion As String
            Get
                If _conexion Is Nothing AndAlso ConfigurationManager.ConnectionStrings("Conexion") IsNot Nothing Then
                    _conexion = ConfigurationManager.ConnectionStrings("Conexion").ConnectionString
                End If
                Return _conexion
            End Get
            Set(value As String)
                _conexion = value
            End Set
        End Property

        ''' <summary>
        ''' The current user, set by the host. Access is read from this user's rows in
        ''' usuario_acceso; while it is Nothing nothing is accessible.
        ''' </summary>
        Public Shared Property Usuario As String

    End Class

    Public NotInheritable Class Definiciones

        ''' <summary>
        ''' The date as text to quote in SQL: yyyyMMdd HH:mm:ss, which PostgreSQL and SQL Server
        ''' both read the same way whatever their date order setting.
        ''' </summary>
        Public Shared Function MiFecha(fecha As Date) As String
            Return fecha.ToString("yyyyMMdd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

    End Class

    ''' <summary>
    ''' Programs whose access is granted per user; each number is programa.codigo in schema.sql.
    ''' </summary>
    Public Enum ePrograma
        Reporte_de_Cheques = 1
    End Enum

    ''' <summary>
    ''' Kinds of access; each number is usuario_acceso.tipo_acceso in schema.sql.
    ''' </summary>
    Public Enum eTipoAcceso
        Escritura = 2
    End Enum

End Namespace
