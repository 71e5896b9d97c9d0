' Saves three text-box values as XML and loads them back. The first button copies TextBox1 to
' TextBox3 into a nameClass and serializes it to a fixed file. The second button deserializes that
' file and shows the values in Label4. The two handlers share only that path.
Imports System.IO
Imports System.Xml.Serialization

Public Class Form1
    ''' <summary>
    ''' XmlSerializer reads and writes each public read/write property, so these three become
    ''' elements named clsFName, clsLName and clsHName. Deserializing also relies on the implicit
    ''' public parameterless constructor.
    ''' </summary>
    Public Class nameClass
        Private strFname As String
        Private strLname As String
        Private strHname As String

        Public Property clsFName() As String
            Get
                Return strFname
            End Get
            Set(ByVal Value As String)
                strFname = Value
            End Set
        End Property
        Public Property clsLName() As String
            Get
                Return strLname
            End Get
            Set(ByVal Value As String)
                strLname = Value
            End Set
        End Property
        Public Property clsHName() As String
            Get
                Return strHname
            End Get
            Set(ByVal Value As String)
                strHname = Value
            End Set
        End Property
    End Class

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim writer As FileStream
        Dim nClass As New nameClass()

        nClass.clsFName = TextBox1.Text
        nClass.clsLName = TextBox2.Text
        nClass.clsHName = TextBox3.Text

        Dim nSerialize As New XmlSerializer(GetType(nameClass))

        ' FileMode.Create truncates an existing file, so each click replaces the earlier data
        ' rather than appending to it.
        writer = New FileStream("C:\test.xml", FileMode.Create)
        nSerialize.Serialize(writer, nClass)


        writer.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim nameStr1, nameStr2, nameStr3 As String
        Dim reader As StreamReader
        Dim nClass As nameClass

        Dim nSerialize As New XmlSerializer(GetType(nameClass))

        ' Must match the path written in Button1_Click; a missing file (no WRITE yet) is shown in
        ' Label4.
        Try
            reader = New StreamReader("C:\test.xml")
        Catch ex As FileNotFoundException
            Label4.Text = ex.Message
            Exit Sub
        End Try
        ' Elements missing from the file leave their property Nothing, which the & joins below
        ' render as empty text.
        nClass = CType(nSerialize.Deserialize(reader), nameClass)
        reader.Close()

        nameStr1 = "名前（姓）：" & nClass.clsFName & vbCrLf
        nameStr2 = "名前（名）：" & nClass.clsLName & vbCrLf
        nameStr3 = "名前（ひらがな）：" & nClass.clsHName

        Label4.Text = nameStr1 & nameStr2 & nameStr3
    End Sub
End Class
