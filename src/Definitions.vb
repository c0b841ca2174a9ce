Imports System.Data.SqlClient
Imports System.Net.Mail

''' <summary>
''' Declares an empty public class that has no fields, properties or methods.
''' </summary>
Public Class Definitions


End Class
