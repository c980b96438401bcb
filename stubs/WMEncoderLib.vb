' Stand-in for WMEncoderLib, the Windows Media Encoder (a COM host program that is not here).
' Start writes the chosen profile's name, each source's input and the crop margins into the output
' file, a line each; it encodes no real video.

Namespace WMEncoderLib

    Public Enum WMENC_SOURCE_TYPE
        WMENC_AUDIO = 1
        WMENC_VIDEO = 2
    End Enum

    Public Interface IWMEncProfile
        ReadOnly Property Name As String
    End Interface

    Public Interface IWMEncProfileCollection
        ReadOnly Property Count As Integer
        Function Item(ByVal index As Integer) As IWMEncProfile
    End Interface

    Public Interface IWMEncFile
        Property LocalFileName As String
    End Interface

    Public Interface IWMEncSource
        Sub SetInput(ByVal input As String)
    End Interface

    Public Interface IWMEncAudioSource
        Inherits IWMEncSource
    End Interface

    Public Interface IWMEncVideoSource2
        Inherits IWMEncSource
        Property CroppingBottomMargin As Integer
        Property CroppingTopMargin As Integer
        Property CroppingLeftMargin As Integer
        Property CroppingRightMargin As Integer
    End Interface

    Public Interface IWMEncSourceGroup2
        Function AddSource(ByVal type As WMENC_SOURCE_TYPE) As IWMEncSource
        Property Profile As IWMEncProfile
    End Interface

    Public Interface IWMEncSourceGroupCollection
        Function Add(ByVal name As String) As IWMEncSourceGroup2
    End Interface

    Public Class WMEncoder
        Private ReadOnly groups As New SourceGroupList()
        Private output As IO.StreamWriter

        Public ReadOnly Property SourceGroupCollection As IWMEncSourceGroupCollection
            Get
                Return groups
            End Get
        End Property

        Public ReadOnly Property ProfileCollection As IWMEncProfileCollection = New ProfileList()

        Public ReadOnly Property File As IWMEncFile = New OutputFile()

        Public Sub Start()
            output = New IO.StreamWriter(File.LocalFileName)
            For Each group As SourceGroup In groups
                output.WriteLine(group.Profile.Name)
                For Each source As Source In group.Sources
                    output.WriteLine(source.Input)
                    Dim video = TryCast(source, VideoSource)
                    If video IsNot Nothing Then
                        output.WriteLine("Cropping margins (top right bottom left): " & String.Join(" ", video.CroppingTopMargin, video.CroppingRightMargin, video.CroppingBottomMargin, video.CroppingLeftMargin))
                    End If
                Next
            Next
            output.Flush()
        End Sub

        Public Sub [Stop]()
            output.Close()
        End Sub
    End Class

    Friend Class ProfileList
        Implements IWMEncProfileCollection

        ''' <summary>
        ''' The profile list here is two fixed names, so Item(0) and Item(1) are the only indexes
        ''' that work; the real encoder's collection instead lists the profiles installed on the
        ''' machine.
        ''' </summary>
        Private ReadOnly names As String() = {"Windows Media Video 8 for Local Area Network (384 Kbps)", "Screen Video/Audio High (CBR)"}

        Public ReadOnly Property Count As Integer Implements IWMEncProfileCollection.Count
            Get
                Return names.Length
            End Get
        End Property

        Public Function Item(ByVal index As Integer) As IWMEncProfile Implements IWMEncProfileCollection.Item
            Return New Profile(names(index))
        End Function
    End Class

    Friend Class Profile
        Implements IWMEncProfile

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String Implements IWMEncProfile.Name
    End Class

    Friend Class OutputFile
        Implements IWMEncFile

        Public Property LocalFileName As String Implements IWMEncFile.LocalFileName
    End Class

    Friend Class SourceGroupList
        Inherits List(Of SourceGroup)
        Implements IWMEncSourceGroupCollection

        ''' <summary>
        ''' The name argument is ignored and the group keeps no name, unlike the real encoder, whose
        ''' group collection gives the new source group that name.
        ''' </summary>
        Public Overloads Function Add(ByVal name As String) As IWMEncSourceGroup2 Implements IWMEncSourceGroupCollection.Add
            Dim group As New SourceGroup()
            Add(group)
            Return group
        End Function
    End Class

    Friend Class SourceGroup
        Implements IWMEncSourceGroup2

        Public ReadOnly Sources As New List(Of Source)

        Public Property Profile As IWMEncProfile Implements IWMEncSourceGroup2.Profile

        Public Function AddSource(ByVal type As WMENC_SOURCE_TYPE) As IWMEncSource Implements IWMEncSourceGroup2.AddSource
            Dim source As Source
            If type = WMENC_SOURCE_TYPE.WMENC_VIDEO Then source = New VideoSource() Else source = New AudioSource()
            Sources.Add(source)
            Return source
        End Function
    End Class

    Friend Class Source
        Implements IWMEncSource

        Public Input As String

        Public Sub SetInput(ByVal input As String) Implements IWMEncSource.SetInput
            Me.Input = input
        End Sub
    End Class

    Friend Class AudioSource
        Inherits Source
        Implements IWMEncAudioSource
    End Class

    Friend Class VideoSource
        Inherits Source
        Implements IWMEncVideoSource2

        Public Property CroppingBottomMargin As Integer Implements IWMEncVideoSource2.CroppingBottomMargin
        Public Property CroppingTopMargin As Integer Implements IWMEncVideoSource2.CroppingTopMargin
        Public Property CroppingLeftMargin As Integer Implements IWMEncVideoSource2.CroppingLeftMargin
        Public Property CroppingRightMargin As Integer Implements IWMEncVideoSource2.CroppingRightMargin
    End Class
End Namespace
