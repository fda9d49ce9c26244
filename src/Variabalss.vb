''' <summary>
''' Holds the program's shared state as public module fields that any form or module can read and
''' write without qualification, plus one helper that tests for a file on disk. Only two fields get
''' values here. The meaning of every other field, and the order in which it is filled and read, are
''' set entirely by the code that uses it. Most fields are Strings, so any numeric or boolean
''' setting kept in one must be converted by whoever reads it. A change made anywhere is seen at
''' once by every other reader.
''' </summary>
Module Variabalss
    ''' <summary>
    ''' 1000 / 2 is floating-point division in VB, so it yields the Double 500.0, which is stored as
    ''' the Long 500. Operands that gave a fraction would be rounded to a whole number, with .5
    ''' going to the nearest even value.
    ''' </summary>
    Public TwipCm As Long = 1000 / 2
    ''' <summary>
    ''' Only the tail of a Jet OLE DB connection string: an .mdb file name beginning with a slash,
    ''' then the database-password option. Code that uses it must put the provider and directory
    ''' part in front.
    ''' </summary>
    Public Bank As String = "/Karshenasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    ''' <summary>
    ''' Fields with no initializer start as Nothing for Strings, False for Booleans and 0 for
    ''' numbers, so readers must cope with those values until some other code assigns them.
    ''' </summary>
    Public CodeS As String
    Public CodeS1 As String
    Public CarN As String
    Public ColorN As String
    Public fileDelet As String
    Public Taghyir As Boolean
    Public Tovzihh As String
    Public Nskin As String
    Public TypeString As String
    Public SalemS As String
    Public RamzFeli As String
    Public NAzemayeshi1 As String
    Public NAzemayeshi As Boolean
    Public SerialA As Long
    Public KeyName As String
    Public IndexStyle As Integer
    Public shomareShasi As String
    Public FA1 As String
    Public SText2 As String
    Public virayesh As Boolean
    Public endMe As Boolean
    Public virayeshKeyboard As Boolean
    Public A4A5 As String
    Public Aks As String
    Public NameM As String
    Public TelM As String
    Public Zamine As String
    Public RptPortrait As String
    Public W As Long
    Public H As Long
    Public timA As Long
    Public idV As Integer

    ''' <summary>
    ''' File.Exists returns False rather than throwing for Nothing, an empty or malformed path, a
    ''' directory, or a file the process may not see. True means only that the file existed at the
    ''' moment of the check.
    ''' </summary>
    Public Function CheckFileExists(ByVal FilePath As String) As Boolean
        Return System.IO.File.Exists(FilePath)
    End Function
    ''' <summary>
    ''' Twelve groups, t1 to t12, each hold the same seven String fields. Any size or font value
    ''' placed here stays text until a reader parses it.
    ''' </summary>
    Public t1Topp As String
    Public t1Leftt As String
    Public t1Widthh As String
    Public t1Heigthh As String
    Public t1FontNn As String
    Public t1FontSs As String
    Public t1FontBb As String
    Public t2Topp As String
    Public t2Leftt As String
    Public t2Widthh As String
    Public t2Heigthh As String
    Public t2FontNn As String
    Public t2FontSs As String
    Public t2FontBb As String
    Public t3Topp As String
    Public t3Leftt As String
    Public t3Widthh As String
    Public t3Heigthh As String
    Public t3FontNn As String
    Public t3FontSs As String
    Public t3FontBb As String
    Public t4Topp As String
    Public t4Leftt As String
    Public t4Widthh As String
    Public t4Heigthh As String
    Public t4FontNn As String
    Public t4FontSs As String
    Public t4FontBb As String
    Public t5Topp As String
    Public t5Leftt As String
    Public t5Widthh As String
    Public t5Heigthh As String
    Public t5FontNn As String
    Public t5FontSs As String
    Public t5FontBb As String
    Public t6Topp As String
    Public t6Leftt As String
    Public t6Widthh As String
    Public t6Heigthh As String
    Public t6FontNn As String
    Public t6FontSs As String
    Public t6FontBb As String
    Public t7Topp As String
    Public t7Leftt As String
    Public t7Widthh As String
    Public t7Heigthh As String
    Public t7FontNn As String
    Public t7FontSs As String
    Public t7FontBb As String
    Public t8Topp As String
    Public t8Leftt As String
    Public t8Widthh As String
    Public t8Heigthh As String
    Public t8FontNn As String
    Public t8FontSs As String
    Public t8FontBb As String
    Public t9Topp As String
    Public t9Leftt As String
    Public t9Widthh As String
    Public t9Heigthh As String
    Public t9FontNn As String
    Public t9FontSs As String
    Public t9FontBb As String
    Public t10Topp As String
    Public t10Leftt As String
    Public t10Widthh As String
    Public t10Heigthh As String
    Public t10FontNn As String
    Public t10FontSs As String
    Public t10FontBb As String
    Public t11Topp As String
    Public t11Leftt As String
    Public t11Widthh As String
    Public t11Heigthh As String
    Public t11FontNn As String
    Public t11FontSs As String
    Public t11FontBb As String
    Public t12Topp As String
    Public t12Leftt As String
    Public t12Widthh As String
    Public t12Heigthh As String
    Public t12FontNn As String
    Public t12FontSs As String
    Public t12FontBb As String
    Public UpdCod As String


    ''' <summary>
    ''' The 114 fields K1 to k114 mix upper- and lower-case K, but VB identifiers ignore case. A
    ''' reference to K7 and one to k7 name the same field, and a second field differing only in case
    ''' cannot be declared.
    ''' </summary>
    Public K1 As String
    Public K2 As String
    Public K3 As String
    Public K4 As String
    Public K5 As String
    Public K6 As String
    Public k7 As String
    Public k8 As String
    Public k9 As String
    Public k10 As String
    Public k11 As String
    Public k12 As String
    Public k13 As String
    Public k14 As String
    Public k15 As String
    Public k16 As String
    Public k17 As String
    Public k18 As String
    Public k19 As String
    Public k20 As String
    Public K21 As String
    Public K22 As String
    Public K23 As String
    Public K24 As String
    Public K25 As String
    Public K26 As String
    Public k27 As String
    Public k28 As String
    Public k29 As String
    Public k30 As String
    Public k31 As String
    Public k32 As String
    Public k33 As String
    Public k34 As String
    Public k35 As String
    Public k36 As String
    Public k37 As String
    Public k38 As String
    Public k39 As String
    Public k40 As String
    Public K41 As String
    Public K42 As String
    Public K43 As String
    Public K44 As String
    Public K45 As String
    Public K46 As String
    Public k47 As String
    Public k48 As String
    Public k49 As String
    Public k50 As String
    Public k51 As String
    Public k52 As String
    Public k53 As String
    Public k54 As String
    Public k55 As String
    Public k56 As String
    Public k57 As String
    Public k58 As String
    Public k59 As String
    Public k60 As String
    Public K61 As String
    Public K62 As String
    Public K63 As String
    Public K64 As String
    Public K65 As String
    Public K66 As String
    Public k67 As String
    Public k68 As String
    Public k69 As String
    Public k70 As String
    Public k71 As String
    Public k72 As String
    Public k73 As String
    Public k74 As String
    Public k75 As String
    Public k76 As String
    Public k77 As String
    Public k78 As String
    Public k79 As String
    Public k80 As String
    Public K81 As String
    Public K82 As String
    Public K83 As String
    Public K84 As String
    Public K85 As String
    Public K86 As String
    Public k87 As String
    Public k88 As String
    Public k89 As String
    Public k90 As String
    Public k91 As String
    Public k92 As String
    Public k93 As String
    Public k94 As String
    Public k95 As String
    Public k96 As String
    Public k97 As String
    Public k98 As String
    Public k99 As String
    Public k100 As String
    Public K101 As String
    Public K102 As String
    Public K103 As String
    Public K104 As String
    Public K105 As String
    Public K106 As String
    Public k107 As String
    Public k108 As String
    Public k109 As String
    Public k110 As String
    Public k111 As String
    Public k112 As String
    Public k113 As String
    Public k114 As String
End Module
