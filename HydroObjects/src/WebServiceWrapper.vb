' Lets COM clients call a SOAP web service described by a WSDL at run time through a dynamic
' proxy, and adds helpers to download text and read a named field. InvokeCall points the proxy at
' the WSDL and can clear its cached proxy assembly first. It then finds the generated client type
' and reads parameter types from the matching Begin method. Finally it converts and adds the
' arguments and invokes the call. One proxy instance serves all calls, so its WSDL, type and
' method settings stay in place between calls.
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports Thinktecture.Tools.Web.Services.DynamicProxy
Imports Thinktecture.Tools.Web.Services.Extensions
<Microsoft.VisualBasic.ComClass(WebServiceWrapper.ClassId, WebServiceWrapper.InterfaceId, WebServiceWrapper.EventsId)> _
Public Class WebServiceWrapper

    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "F5D9A46F-D854-4859-B78F-D70640C13541"
    Public Const InterfaceId As String = "98AAA188-414C-4CF4-8006-D4652C2B9C30"
    Public Const EventsId As String = "4063DF32-6E4B-4F55-BDB2-9B639F565E3C"

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters; otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Shared by every InvokeCall on this wrapper and reconfigured by each one.
    ''' </summary>
    Private wsp As New DynamicWebServiceProxy

    Public Sub ClearAssemblyCaches(ByVal wsdl As String)
        DynamicWebServiceProxy.ClearCache(wsdl)
    End Sub

    ''' <summary>
    ''' When true, InvokeCall shows the combined error text in a message box before rethrowing.
    ''' </summary>
    Dim m_showError As Boolean = False
    Public Property MsgBoxOnError() As Boolean
        Get
            Return m_showError
        End Get
        Set(ByVal value As Boolean)
            m_showError = value
        End Set
    End Property

    Public Function InvokeCall(ByVal Wsdl As String, ByVal ServiceName As String, ByVal MethodName As String, ByVal ParameterArray As Object, Optional ByVal ClearAssemblyCaches As Boolean = True) As Object
        wsp.Wsdl = Wsdl

        ' Errors while clearing the cache are ignored so the call still goes ahead.
        If ClearAssemblyCaches Then
            Try
                DynamicWebServiceProxy.ClearCache(Wsdl)
            Catch ex As Exception

            End Try
        End If

        Dim idx As Integer
        Dim retDataType As Type
        Dim paramTypes As Type()
        Dim paramType As Type
        Dim retItems As Object
        Dim method As MethodInfo
        Dim param As Object
        Dim po As Object()
        Dim paramInfos As ParameterInfo()

        Try
            With wsp
                .TypeName = ServiceName
                .MethodName = MethodName

                paramTypes = wsp.ProxyAssembly.GetTypes()
                ' Keeps the generated type whose base is SoapHttpClientProtocolExtended; if
                ' several match, the last one wins, and if none does, GetMethods below throws and
                ' the Catch handles it.
                For Each paramType In paramTypes
                    'Older webservice work with ConfigurationParameterSetValueExtended
                    If paramType.BaseType.ToString = "Thinktecture.Tools.Web.Services.Extensions.SoapHttpClientProtocolExtended" Then
                        retDataType = paramType
                    End If
                Next

                Dim methods As MethodInfo() = retDataType.GetMethods
                ' Parameter types come from the asynchronous Begin method: for MethodName
                ' "GetValues", "BeginGetValues" minus its five-letter prefix matches. With no
                ' match, paramInfos stays Nothing and arguments pass unconverted.
                For Each method In methods
                    If method.Name.IndexOf("Begin") = 0 Then
                        If method.Name.Substring(5, method.Name.Length - 5) = MethodName Then
                            paramInfos = method.GetParameters()
                            Exit For
                        End If
                    End If
                Next

                ' ParameterArray must hold an object array, such as a variant array from COM, or
                ' this assignment throws.
                If ParameterArray IsNot Nothing Then
                    po = ParameterArray
                    If po.Length > 0 Then

                        For idx = 0 To po.Length - 1
                            param = po(idx)

                            'Invokecall gets confused when it gets passed doubles where it expects floats.
                            'Therefore we try to determine the correct type from the method signature.
                            If Not paramInfos Is Nothing AndAlso paramInfos.Length > idx AndAlso Not paramInfos(idx).IsOut Then
                                param = Convert.ChangeType(po(idx), paramInfos(idx).ParameterType)
                            End If

                            .AddParameter(param)
                        Next
                    End If
                End If

                retItems = .InvokeCall()
            End With


            Return retItems
        Catch ex As Exception
            ' Joins up to three levels of messages, one per line: the outer exception, its inner
            ' one, and that one's inner.
            Dim msg As String = ex.Message
            If ex.InnerException IsNot Nothing Then
                msg += ControlChars.NewLine + ex.InnerException.Message
                If ex.InnerException.InnerException IsNot Nothing Then msg += ControlChars.NewLine + ex.InnerException.InnerException.Message
            End If

            If m_showError Then MsgBox(msg)
            ' Only the outer message is rethrown; the inner details reach the user only through
            ' the message box.
            Throw New Exception(ex.Message)
        End Try

    End Function

    Public Function DownloadWebASCII(ByVal address As String) As String
        Dim myWebClient As New WebClient

        Dim data() As Byte = myWebClient.DownloadData(address)

        ' Requires System.Text.
        Dim str As String = Encoding.ASCII.GetString(data)

        Return str
    End Function


    ''' <summary>
    ''' Looks up a field named enumName on the runtime type of value and returns that field's value
    ''' as text, or Nothing when the type has no such field.
    ''' </summary>
    Public Function EnumString(enumName As [String], value As Object) As String
        Dim enumType As Type = value.[GetType]()

        Dim fieldInfo As FieldInfo = enumType.GetField(enumName)

        If fieldInfo Is Nothing Then

            Return Nothing
        End If

        Return Convert.ToString(fieldInfo.GetValue(value))
    End Function

End Class
