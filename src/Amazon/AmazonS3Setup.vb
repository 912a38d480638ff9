' Declares an S3 client type implementing IAmazonS3, the region, credential, request and response
' model types its operations use, an exception carrying a service error code and message, and a
' transfer utility built over an IAmazonS3. Disposal passes down: a GetObjectResponse disposes its
' stream, and a TransferUtility disposes the client handed to it. ListObjectsResponse starts with
' an empty object list rather than Nothing.
Imports System.IO
Imports System.Net

Namespace Amazon
''' <summary>
''' Carries the service's error code and message as separate settable properties; the parameterless
''' constructor leaves both Nothing.
''' </summary>
Public Class AmazonServiceException
    Inherits System.Exception
    
    Public Property ErrorCode As String
    Public Property ErrorMessage As String
    
    Public Sub New()
        MyBase.New()
    End Sub
End Class
End Namespace

' Service Client Classes
Namespace Amazon.S3
Public Class AmazonS3Client
    Implements IAmazonS3
    
    Public Sub New()
    End Sub
    
    Public Sub New(ByVal credentials As AmazonAWSCredentials)
    End Sub
    
    Public Sub New(ByVal region As RegionEndpoint)
    End Sub
    
    Public Function GetObject(ByVal bucketName As String, ByVal key As String) As Model.GetObjectResponse Implements IAmazonS3.GetObject
        Throw New NotImplementedException("AWS SDK not available in this build")
    End Function
    
    Public Sub PutObject(ByVal request As Model.PutObjectRequest) Implements IAmazonS3.PutObject
        Throw New NotImplementedException("AWS SDK not available in this build")
    End Sub
    
    Public Function ListObjects(ByVal bucketName As String) As Model.ListObjectsResponse Implements IAmazonS3.ListObjects
        Throw New NotImplementedException("AWS SDK not available in this build")
    End Function
    
    Public Sub DeleteObject(ByVal bucketName As String, ByVal key As String) Implements IAmazonS3.DeleteObject
        Throw New NotImplementedException("AWS SDK not available in this build")
    End Sub
    
    ''' <summary>
    ''' Holds no resources, so disposing does nothing, and a TransferUtility disposing this client
    ''' has no further effect.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

''' <summary>
''' The constructor stores any name as given, and since Equals is not overridden, two regions are
''' equal only when they are the same instance.
''' </summary>
Public Class RegionEndpoint
    Public Property SystemName As String
    ''' <summary>
    ''' Shared instances are created once, so reference comparison against them works only with
    ''' these objects, not with a new RegionEndpoint of the same name.
    ''' </summary>
    Public Shared ReadOnly USEast1 As New RegionEndpoint("us-east-1")
    Public Shared ReadOnly APSouth1 As New RegionEndpoint("ap-south-1")
    
    Public Sub New(ByVal name As String)
        SystemName = name
    End Sub
End Class

Public Class AmazonAWSCredentials
    Public Sub New()
    End Sub
End Class
End Namespace

' Request and Response Classes  
Namespace Amazon.S3.Model
Public Class GetObjectRequest
    Public Property BucketName As String
    Public Property Key As String
End Class

''' <summary>
''' Owns its ResponseStream: read or copy the stream before disposing the response; a Nothing stream
''' is skipped.
''' </summary>
Public Class GetObjectResponse
    Implements IDisposable
    
    Public Property ResponseStream As Stream
    Public Property ContentLength As Long
    Public Property HttpStatusCode As HttpStatusCode
    
    Public Sub Dispose() Implements IDisposable.Dispose
        If ResponseStream IsNot Nothing Then
            ResponseStream.Dispose()
        End If
    End Sub
End Class

Public Class PutObjectRequest
    Public Property BucketName As String
    Public Property Key As String
    Public Property ContentBody As String
    Public Property FilePathForUpload As String
    Public Property StreamUploadProgressCallback As Action(Of Long, Long)
End Class

Public Class PutObjectResponse
    Public Property HttpStatusCode As HttpStatusCode
    Public Property ETag As String
End Class

Public Class ListObjectsRequest
    Public Property BucketName As String
    Public Property Prefix As String
End Class

Public Class ListObjectsResponse
    Public Property S3Objects As List(Of S3Object)
    
    ''' <summary>
    ''' A fresh response can be enumerated without a null check, though the setter can still assign
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        S3Objects = New List(Of S3Object)()
    End Sub
End Class

Public Class S3Object
    Public Property BucketName As String
    Public Property Key As String
    Public Property Size As Long
    Public Property LastModified As DateTime
End Class

' Transfer Utility
Public Class TransferUtility
    Implements IDisposable
    
    Private _s3Client As IAmazonS3
    
    Public Sub New(ByVal s3Client As IAmazonS3)
        _s3Client = s3Client
    End Sub
    
    Public Sub Upload(ByVal filePath As String, ByVal bucketName As String, ByVal key As String)
        Throw New NotImplementedException("AWS SDK not available in this build")
    End Sub
    
    Public Sub Download(ByVal filePath As String, ByVal bucketName As String, ByVal key As String)
        Throw New NotImplementedException("AWS SDK not available in this build")
    End Sub
    
    ''' <summary>
    ''' Disposes the client passed in, so that client must not be used after this utility is
    ''' disposed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _s3Client IsNot Nothing Then
            _s3Client.Dispose()
        End If
    End Sub
End Class
End Namespace
