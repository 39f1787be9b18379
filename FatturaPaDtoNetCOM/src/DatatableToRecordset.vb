Option Compare Text

Public Class DatatableToRecordset

    ''' <summary>
    ''' Builds a disconnected client-side recordset with one field per DataTable column, in column
    ''' order. It copies every row into the recordset and leaves it on the first record when any
    ''' exist.
    ''' </summary>
    Public Shared Function DtToRecordset(ByRef pDt As DataTable) As ADODB.Recordset

        Dim lRsSer2 As New ADODB.Recordset
        ' The client cursor lets the recordset open without a connection and report a true
        ' RecordCount.
        lRsSer2.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        With lRsSer2.Fields
            For Each lCol As DataColumn In pDt.Columns
                ' Only columns that allow DBNull get the nullable attribute. Other fields are
                ' appended without it.
                If lCol.AllowDBNull Then
                    .Append(lCol.ColumnName, ConvertType(lCol.DataType), lCol.MaxLength, ADODB.FieldAttributeEnum.adFldIsNullable)
                Else
                    .Append(lCol.ColumnName, ConvertType(lCol.DataType), lCol.MaxLength, ADODB.FieldAttributeEnum.adFldUnspecified)
                End If
                ' Decimal fields need a precision and a scale wide enough for the values copied below.
                If ConvertType(lCol.DataType) = ADODB.DataTypeEnum.adDecimal Then
                    .Item(.Count - 1).Precision = 28
                    .Item(.Count - 1).NumericScale = DecimalScale(pDt, lCol)
                End If
            Next
        End With

        lRsSer2.DataMember = pDt.TableName
        ' Fields must all be appended before Open. With no source or connection, Open creates an
        ' empty in-memory recordset.
        lRsSer2.Open(, , ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic, 0)

        For Each row As DataRow In pDt.Rows
            lRsSer2.AddNew()
            ' Copying by index works only because the fields were appended in the same order as
            ' pDt.Columns.
            For i As Integer = 0 To pDt.Columns.Count - 1
                'Utilizzare il campo anziche il columnname, per evitare problemi per col con nomi simili o con punti tipo "Rapporto.Importo"
                lRsSer2.Fields.Item(i).Value = row.Item(i)
            Next
        Next

        ' After the last AddNew the cursor sits on the final record. It is moved back only when
        ' rows were added.
        If lRsSer2.RecordCount > 0 Then
            lRsSer2.MoveFirst()
        End If

        Return lRsSer2

    End Function

    ''' <summary>
    ''' Maps by full type name. Unlisted types such as Guid or TimeSpan fall back to adVarWChar.
    ''' Decimal maps to adDecimal. DtToRecordset sets the field's scale from the column's values.
    ''' </summary>
    Public Shared Function ConvertType(ByRef pType As System.Type) As ADODB.DataTypeEnum

        Try

            Select Case pType.UnderlyingSystemType.ToString
                Case "System.Boolean"
                    Return ADODB.DataTypeEnum.adBoolean

                Case "System.Byte"
                    Return ADODB.DataTypeEnum.adUnsignedTinyInt

                Case "System.Char"
                    Return ADODB.DataTypeEnum.adChar

                Case "System.DateTime"
                    Return ADODB.DataTypeEnum.adDate

                Case "System.Decimal"
                    Return ADODB.DataTypeEnum.adDecimal

                Case "System.Double"
                    Return ADODB.DataTypeEnum.adDouble

                Case "System.Int16"
                    Return ADODB.DataTypeEnum.adSmallInt

                Case "System.Int32"
                    Return ADODB.DataTypeEnum.adInteger

                Case "System.Int64"
                    Return ADODB.DataTypeEnum.adBigInt

                Case "System.SByte"
                    Return ADODB.DataTypeEnum.adTinyInt

                Case "System.Single"
                    Return ADODB.DataTypeEnum.adSingle

                Case "System.UInt16"
                    Return ADODB.DataTypeEnum.adUnsignedSmallInt

                Case "System.UInt32"
                    Return ADODB.DataTypeEnum.adUnsignedInt

                Case "System.UInt64"
                    Return ADODB.DataTypeEnum.adUnsignedBigInt

                Case "System.String"
                    Return ADODB.DataTypeEnum.adVarWChar

                Case Else
                    Return ADODB.DataTypeEnum.adVarWChar
            End Select
        Catch ex As Exception
            ' A null pType ends here: a message box is shown and adEmpty is returned.
            MsgBox(ex.Message)
            Return ADODB.DataTypeEnum.adEmpty
        End Try

    End Function

    ''' <summary>
    ''' Returns the largest number of decimal places held by any value of the column.
    ''' </summary>
    Private Shared Function DecimalScale(ByVal pDt As DataTable, ByVal pCol As DataColumn) As Byte
        Dim lScale As Integer = 0
        For Each lRow As DataRow In pDt.Rows
            If Not lRow.IsNull(pCol) Then
                lScale = Math.Max(lScale, (Decimal.GetBits(CDec(lRow(pCol)))(3) >> 16) And &HFF)
            End If
        Next
        Return CByte(lScale)
    End Function

End Class
