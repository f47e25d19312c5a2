' Declares the native Windows DNS query interface. A private structure mirrors one returned DNS
' record, and two native entry points issue a query and release its results. A query hands back a
' native pointer to a linked list of records in ppQueryResults. That list stays in native memory
' until DnsRecordListFree is called on it.
Imports System.Runtime.InteropServices
Imports System.Net
Friend Class albevanDNS

    Const MODULE_NAME As String = "MLLIB"

    'http://www.pinvoke.net/default.aspx/dnsapi.DnsQuery_W
    'http://www.pinvoke.net/default.aspx/Enums.DNS_QUERY_OPTIONS
    'http://www.pinvoke.net/default.aspx/Enums.DNS_RECORD_TYPE


    <StructLayout(LayoutKind.Sequential)> _
    Private Structure DNS
        Public pNext As System.IntPtr
        Public pName As System.IntPtr
        Public wType As Short
        Public wDataLength As Short
        Public flags As Integer
        Public dwTtl As Integer
        Public dwReserved As Integer
        Public pAddress As IntPtr
        Public pOther0 As IntPtr
        Public pOther1 As IntPtr
        Public pOther2 As IntPtr
        Public pOther3 As IntPtr
        Public pOther4 As IntPtr
        Public pOther5 As IntPtr
    End Structure

    <DllImport("dnsapi.dll", EntryPoint:="DnsQuery_W", CharSet:=CharSet.Unicode, SetLastError:=True)> _
    Private Shared Function DnsQuery(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef pszName As String, ByVal wType As Short, ByVal options As Integer, ByVal aipServers As Integer, ByRef ppQueryResults As System.IntPtr, ByVal pReserved As Integer) As Integer
    End Function

    <DllImport("dnsapi.dll", EntryPoint:="DnsRecordListFree", CharSet:=CharSet.Auto, SetLastError:=True)> _
        Private Shared Sub DnsRecordListFree(ByVal pRecordList As IntPtr, ByVal FreeType As Integer)
    End Sub

End Class
