' Holds an invoice for COM clients as a DorvoRo_DatiFattura paired with the invoice file bytes.
' The conversion constructor builds the DorvoRo_DatiFattura from the service record's data. This
' keeps every object a COM client reaches through this class in COM-registered types. The file
' bytes are passed on as the same array. The properties only read and replace these two
' references.
Imports System.Runtime.InteropServices
Imports FatturaPaWS.DorvoRoWS

<ComClass(DorvoRo_Fattura2.ClassId, DorvoRo_Fattura2.InterfaceId, DorvoRo_Fattura2.EventsId)>
Public Class DorvoRo_Fattura2

        Public Const ClassId As String = "9B3A9CDB-5BCE-4431-8D6F-C2AD09ACD387"
        Public Const InterfaceId As String = "4D89692B-0744-41DE-9AB8-89C24EBA1EC2"
        Public Const EventsId As String = "372BE387-BF9A-4D75-9887-24F227B83D36"

#Region "Custom properties"
        ''' <summary>
        ''' This stays Nothing after the parameterless constructor until a client sets it.
        ''' </summary>
        Private DatiFatturaField As DorvoRo_DatiFattura
        Private FileFatturaField As Byte()
#End Region

#Region "New for conversion"

        ''' <summary>
        ''' This is the public parameterless constructor that COM creation requires.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Unlike DorvoRo_Fattura, this converts DatiFattura into the COM-visible
        ''' DorvoRo_DatiFattura instead of exposing the service type. p must not be Nothing.
        ''' </summary>
        Public Sub New(p As FatturaPaWS.DorvoRoWS.Fattura)
            ' Each call builds a new data wrapper, while the byte array is kept as the same
            ' reference held by p.
            DatiFatturaField = New DorvoRo_DatiFattura(p.DatiFattura)
            FileFatturaField = p.FileFattura
        End Sub
#End Region

#Region "property"
        ''' <summary>
        ''' DispIds 1 and 2 match the numbering used in DorvoRo_Fattura.
        ''' </summary>
        <DispId(1)>
        Public Property DatiFattura() As DorvoRo_DatiFattura
            Get
                Return Me.DatiFatturaField
            End Get
            Set(ByVal value As DorvoRo_DatiFattura)
                If Not Object.ReferenceEquals(Me.DatiFatturaField, value) Then
                    Me.DatiFatturaField = value
                End If
            End Set
        End Property

        <DispId(2)>
        Public Property FileFattura() As Byte()
            Get
                Return Me.FileFatturaField
            End Get
            Set(ByVal value As Byte())
                ' Replacing the array swaps the reference and does not copy the bytes.
                If Not Object.ReferenceEquals(Me.FileFatturaField, value) Then
                    Me.FileFatturaField = value
                End If
            End Set
        End Property

#End Region

End Class
