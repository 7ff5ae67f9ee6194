Option Strict On
Option Explicit On

Imports System.Math

''' <summary>
''' Holds one definition row of a metadata field, filled by column position in the constructor, plus
''' a group tag looked up from the XML document once the row has been read. Every property is a
''' plain read/write wrapper over its backing field, with no validation.
''' </summary>
Public Class initData
    Private _parentControlNo As String = ""
    Private _parentSelectFileName As String = ""
    Private _NO As String = ""
    Private _Name As String = ""
    Private _XMLTagJapanese As String = ""
    Private _initValue As String = ""
    Private _Description As String = ""
    Private _XMLTag As String = ""
    Private _codeFile As String = ""
    Private _groupTag As String = ""
    Private _enabeld As Boolean = True
    ''' <summary>
    ''' Starts at zero and is passed to the document's group tag lookup at the end of the
    ''' constructor, together with the stripped XML tag. Within this class it is otherwise set only
    ''' through the groupCount property.
    ''' </summary>
    Private _groupCount As Integer

    Property parentControlNo() As String
        Get
            Return _parentControlNo
        End Get
        Set(ByVal value As String)
            _parentControlNo = value
        End Set
    End Property

    Property parentSelectFileName() As String
        Get
            Return _parentSelectFileName
        End Get
        Set(ByVal value As String)
            _parentSelectFileName = value
        End Set
    End Property

    Property no() As String
        Get
            Return _NO
        End Get
        Set(ByVal value As String)
            _NO = value
        End Set
    End Property

    Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Property xmlTagJapanese() As String
        Get
            Return _XMLTagJapanese
        End Get
        Set(ByVal value As String)
            _XMLTagJapanese = value
        End Set
    End Property

    Property initValue() As String
        Get
            Return _initValue
        End Get
        Set(ByVal value As String)
            _initValue = value
        End Set
    End Property

    Property description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            _Description = value
        End Set
    End Property

    Property xmlTag() As String
        Get
            Return _XMLTag
        End Get
        Set(ByVal value As String)
            _XMLTag = value
        End Set
    End Property

    Property codeFile() As String
        Get
            Return _codeFile
        End Get
        Set(ByVal value As String)
            _codeFile = value
        End Set
    End Property

    Property groupTag() As String
        Get
            Return _groupTag
        End Get
        Set(ByVal value As String)
            _groupTag = value
        End Set
    End Property

    Property enabeld() As Boolean
        Get
            Return _enabeld
        End Get
        Set(ByVal value As Boolean)
            _enabeld = value
        End Set
    End Property

    Property groupCount() As Integer
        Get
            Return _groupCount
        End Get
        Set(ByVal value As Integer)
            _groupCount = value
        End Set
    End Property

    ''' <summary>
    ''' Maps row columns by position (0 to 9). A shorter row leaves the remaining fields at their
    ''' defaults: empty strings, enabled True. Columns past index 9 are ignored.
    ''' </summary>
    Sub New(ByVal valueLine() As String, ByRef xmlDoc As clsXmlDocment)
        With Me
            ' GetUpperBound(0) is one less than the row length, so an empty row gives -1 and the
            ' loop body never runs. A row that is Nothing throws before any field is set.
            For index As Integer = 0 To valueLine.GetUpperBound(0)
                Select Case index
                    Case 0
                        ' Each case reads valueLine(index) directly. A Nothing element in columns
                        ' 1, 5 or 7 therefore throws NullReferenceException from StartsWith or
                        ' ToUpper, while a Nothing element in any other column is simply stored.
                        ._NO = valueLine(index)
                    Case 1
                        ' The prefix and the one character after it are dropped; a value equal
                        ' to the bare prefix leaves the field empty.
                        If valueLine(index).StartsWith("メタデータ") Then
                            ' "メタデータ" has five characters, so the substring normally starts at
                            ' index 6. For the bare five-character prefix, Math.Min caps the start
                            ' at 5, which gives an empty result instead of an out-of-range error.
                            ._XMLTagJapanese = valueLine(index).Substring(Math.Min("メタデータ".Length + 1, valueLine(index).Length))
                        Else
                            ._XMLTagJapanese = valueLine(index)
                        End If
                    Case 2
                        ._Name = valueLine(index)
                    Case 3
                        ._initValue = valueLine(index)
                    Case 4
                        ._Description = valueLine(index)
                    Case 5
                        If valueLine(index).StartsWith("MD_Metadata") Then
                            ' Same rule with an 11-character prefix. "MD_Metadata" followed by one
                            ' separator character and "abc" gives start index 12 and stores "abc",
                            ' and Math.Min keeps the bare prefix from throwing. This stripped form
                            ' is what the group tag lookup receives after the loop.
                            ._XMLTag = valueLine(index).Substring(Math.Min("MD_Metadata".Length + 1, valueLine(index).Length))
                        Else
                            ._XMLTag = valueLine(index)
                        End If
                    Case 6
                        ._codeFile = valueLine(index)
                    Case 7
                        ' Only "FALSE", in any letter case, disables the field. Any other text,
                        ' including empty, leaves it enabled.
                        If valueLine(index).ToUpper = "FALSE" Then
                            ._enabeld = False
                        Else
                            ._enabeld = True
                        End If
                    Case 8
                        ._parentControlNo = valueLine(index)
                    Case 9
                        ._parentSelectFileName = valueLine(index)
                End Select
            Next
        End With
        ' Runs after the loop so the lookup sees the tag with its prefix already removed. It is
        ' empty when the row had fewer than six columns.
        _groupTag = xmlDoc.getGroupTag(_XMLTag, _groupCount)
    End Sub

End Class

''' <summary>
''' Pairs a code with its value. Both fields start as Nothing until a constructor or setter fills
''' them, and neither property checks its input.
''' </summary>
Public Class Code
    Private _code As String
    Private _value As String

    Property code() As String
        Get
            Return _code
        End Get
        Set(ByVal value As String)
            _code = value
        End Set
    End Property

    Property value() As String
        Get
            Return _value
        End Get
        Set(ByVal value As String)
            _value = value
        End Set
    End Property

    Public Sub New(ByVal value As String)
        _value = value
    End Sub

    ''' <summary>
    ''' The one-argument constructor above leaves code as Nothing. This one sets both fields.
    ''' </summary>
    Public Sub New(ByVal code As String, ByVal value As String)
        ' Stores both arguments as given, with no trimming or null check, so either one may still
        ' be Nothing.
        _code = code
        _value = value
    End Sub

End Class
