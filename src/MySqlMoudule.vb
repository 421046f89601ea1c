Imports MySql.Data.MySqlClient

Module MySqlMoudule
    Private Const CartridgeTbl = "telranorTesterDB.telranorCartridgeTbl"
    Private Const CartridgeTblTest = "telranorTesterServerDB.telranorCartridgeTbl"
    Private Const LdmCartridgeTbl = "telranorTesterDB.telranorLDMTbl"
    Private Const LdmCartridgeTblTest = "telranorTesterServerDB.telranorLDMTbl"
    Private Const mainModelInfoDB = "telranorTesterDB.telranorModelInfoTbl"
    Private Const testModelInfoDB = "telranorTesterServerDB.telranorModelInfoTbl"
    ''' <summary>
    ''' This table has no TesterServerDB counterpart and no switchable variable.
    ''' </summary>
    Public Const NonCartridgeTbl = "telranorTesterDB.telranorNonTDTbl"

    Private Const LocalHostIP = "192.168.0.250"
    Private Const DataBaseName = "telranorOrderTestDB"
    Private Const UserName = "root"
    Private Const UserPasswrod = "YOUR_DB_PASSWORD"

    ''' <summary>
    ''' These start equal to CartridgeTbl, mainModelInfoDB and LdmCartridgeTbl. Because they are
    ''' Public variables, other code can point them at the TesterServerDB tables at run time.
    ''' </summary>
    Public UseCartridgeTbl As String = CartridgeTbl
    Public ApplyModelInfoDB As String = mainModelInfoDB
    Public UseLDMCartridgeTbl As String = LdmCartridgeTbl


    ' DB 서버정보 기입 : ip, db명, db사용자, db비번
    Private Conn As String = "Server=" & Configuration.ConfigurationManager.AppSettings("DBServer") &
                             ";DataBase=" & DataBaseName &
                             ";user=" & UserName &
                             ";password=" & UserPasswrod & ";"
    ''' <summary>
    ''' Every method in the module shares this one connection and command, so calls must run one
    ''' after another.
    ''' </summary>
    Private sqlCon As MySqlConnection = New MySqlConnection(Conn)
    Private sqlCmd As MySqlCommand = New MySqlCommand
    Private sqlData As MySqlDataReader
    Public sqlDataQuery() As Object

    '--------------------------------------------------------------------------------------
    '  Summary  : 1. 명령 및 조회를 실행 하기전에, 해당 데이터 베이스 사용임을 서버에 통지
    '             2. 각 서버 명령을 통지시에 발생되는 오류 관리
    '--------------------------------------------------------------------------------------
    Private Function DBOpen() As Boolean
        Try
            ' The connection is opened only when not already open, so a connection left open by an
            ' earlier call is reused.
            If sqlCon.State <> ConnectionState.Open Then
                sqlCon.Open()
            End If
            Return True
        Catch ex As Exception
            ' The failure is shown to the user and reported as False instead of being thrown.
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return False
        End Try
    End Function

    Private Function DBClose() As Boolean
        Try
            If sqlCon.State = ConnectionState.Open Then
                sqlCon.Close()
            End If
            Return True
        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return False
        End Try
    End Function

    Private Function Database_Use() As Boolean
        Try
            ' DBOpen's result is ignored here. If opening failed, ExecuteNonQuery throws and the
            ' catch below reports it.
            DBOpen()
            sqlCmd.CommandText = "USE " & DataBaseName & ";"
            sqlCmd.Connection = sqlCon
            sqlCmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return False
        End Try
    End Function


    '--------------------------------------------------------------------------------------
    '  Summary  : 1. 전달 받은 command의 수행
    ' Argument  : String cmdStr : DB command
    '--------------------------------------------------------------------------------------
    Public Function DBCommand(ByVal cmdStr As String) As Boolean
        Try
            Database_Use()
            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = sqlCon
            sqlCmd.ExecuteNonQuery()
            ' The connection is closed on both paths, so the next call opens it again.
            DBClose()
            Return True
        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            DBClose()
            Return False
        End Try
    End Function

    '--------------------------------------------------------------------------------------
    '  Summary  : 1. 전달 받은 command의 수행후 리턴
    ' Argument  : String cmdStr : DB command
    '             리턴 변수 : string
    '--------------------------------------------------------------------------------------
    Public Function DBQueryScalar(ByVal cmdStr As String) As String
        Try
            Database_Use()
            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = sqlCon
            ' The connection stays open after this call, and the next DBOpen reuses it. A NULL value
            ' gives an empty string.
            Return Convert.ToString(sqlCmd.ExecuteScalar())
        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return False
        End Try
    End Function


    '--------------------------------------------------------------------------------------
    '  Summary  : 1. 전달 받은 command의 수행후 1차원 배열로 전달 (행 순서대로 각 열의 값)
    ' Argument  : String cmdStr : DB command
    '             전역 변수 : object dbquery(n)
    ' Reference : 전달 Array (ex : 값이 n개 이면 0~n-1)
    '--------------------------------------------------------------------------------------
    Public Function DBQueryReader(ByVal cmdStr As String) As Integer
        ' Rows are flattened row by row into sqlDataQuery. With 3 rows of 4 columns, row r, column
        ' c lands at r*4+c and the function returns 12.
        Dim first As Boolean = True
        Dim i As Integer
        Dim field_cnt As Integer
        Dim type As String
        Dim dbread As Object
        Dim index As System.UInt64

        Try
            Database_Use()
            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = sqlCon
            sqlData = sqlCmd.ExecuteReader()
            field_cnt = sqlData.FieldCount

            Do While sqlData.Read
                If first Then
                    ReDim sqlDataQuery(field_cnt - 1) 'sqlDataQuery(열의 수) 배열선언(열 카운트 만큼 0 부터 시리얼하게 배열 선언)
                    first = False
                Else
                    ' The array grows by one row's width each time. After two rows of 4 columns,
                    ' UBound is 7.
                    ReDim Preserve sqlDataQuery(UBound(sqlDataQuery) + field_cnt) 'sqlDataQuery(기존 크기 + 열의 수) 배열 확장
                End If

                For i = 0 To field_cnt - 1
                    type = sqlData.GetDataTypeName(i)
                    ' DATE columns are read with GetDateTime, which cannot read a NULL.
                    If type = "DATE" AndAlso Not sqlData.IsDBNull(i) Then
                        dbread = sqlData.GetDateTime(i)
                    Else
                        dbread = sqlData.GetValue(i)
                    End If
                    ' NULL and empty values are both stored as String.Empty.
                    If (DBNull.Value.Equals(dbread)) Or (dbread.Equals(String.Empty)) Then
                        sqlDataQuery(index) = String.Empty
                    Else
                        sqlDataQuery(index) = dbread
                    End If
                    index += 1
                Next i
            Loop
            DBClose()
            ' The return value is the number of values stored. With no rows it is 0 and
            ' sqlDataQuery keeps its previous contents.
            Return index
        Catch ex As Exception
            MsgBox(Err.Description)
            If sqlCon.State = ConnectionState.Open Then
                sqlCon.Close()
            End If
            Return False
        End Try
    End Function

End Module
