' Declares a disposable client contract of four operations on the objects in a named bucket.
Imports LorbeVia.Amazon.S3.Model

Namespace Amazon.S3

    Public Interface IAmazonS3
        Inherits IDisposable
        Function GetObject(bucketName As String, key As String) As GetObjectResponse
        ''' <summary>
        ''' Takes a single request object instead of a bucket name and key, and returns nothing.
        ''' </summary>
        Sub PutObject(request As PutObjectRequest)
        Function ListObjects(bucketName As String) As ListObjectsResponse
        Sub DeleteObject(bucketName As String, key As String)
    End Interface
End Namespace
