' Exposes the columns of one row of table dt760_088 as typed properties, inside a partial part of
' the dataset class ds760_088 and its nested row class. Each getter reads the raw cell through the
' row indexer, keyed by a column object from dt760_088, and passes that value plus the column's
' name to a typed reader from DataRowBase (GetFieldString, GetFieldShort or GetFieldInt). Each
' setter passes the current cell, the new value and the column name to SetField. No property
' touches any column but its own, so the properties share no state here. Option Strict Off lets
' the indexer's Object result reach these helpers without explicit casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits DataSetBase

    Partial Public Class _760_088Row
        Inherits DataRowBase

#Region "Dichiarazione variabili relative alla tabella"
#End Region

#Region "Metodi della riga"
        ''' <summary>
        ''' The column object is looked up twice per accessor, once to index the row and once for
        ''' its ColumnName, so both references must name the same column if this is edited.
        ''' </summary>
        Public Property EsoneroVistoConf() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.EsoneroVistoConfColumn), dt760_088.EsoneroVistoConfColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.EsoneroVistoConfColumn), Value, dt760_088.EsoneroVistoConfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Short flag is a separate column from the String field above. Each setter writes
        ''' only bridator own column, so the two are never kept in step here.
        ''' </summary>
        Public Property FlagEsoneroVistoConf() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.FlagEsoneroVistoConfColumn), dt760_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_088.FlagEsoneroVistoConfColumn), Value, dt760_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the same String pattern as EsoneroVistoConf, and its Short companion below is
        ''' likewise a separate column with its own setter.
        ''' </summary>
        Public Property EsoneroVC_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.EsoneroVC_IRAPColumn), dt760_088.EsoneroVC_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.EsoneroVC_IRAPColumn), Value, dt760_088.EsoneroVC_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter's Value is typed Short, so a caller passing an Integer relies on Option
        ''' Strict Off's implicit narrowing. Under VB's default overflow checking, that narrowing
        ''' throws OverflowException outside -32768..32767, for example on 40000.
        ''' </summary>
        Public Property FlagEsoneroVC_IRAP() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.FlagEsoneroVC_IRAPColumn), dt760_088.FlagEsoneroVC_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_088.FlagEsoneroVC_IRAPColumn), Value, dt760_088.FlagEsoneroVC_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarImpPDS and OraVarImpPDS keep a date and a time as two separate String columns.
        ''' Nothing here parses or validates the text, so each holds whatever format callers write.
        ''' </summary>
        Public Property DatVarImpPDS() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.DatVarImpPDSColumn), dt760_088.DatVarImpPDSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.DatVarImpPDSColumn), Value, dt760_088.DatVarImpPDSColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarImpPDS() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.OraVarImpPDSColumn), dt760_088.OraVarImpPDSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.OraVarImpPDSColumn), Value, dt760_088.OraVarImpPDSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_ImpPDSYes, ChkLst_ImpPDSNo and ChkLst_ImpPDSUnNec are three independent String
        ''' columns. Setting one does not clear the others, so any exclusivity among them has to be
        ''' kept by callers.
        ''' </summary>
        Public Property ChkLst_ImpPDSYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_ImpPDSYesColumn), dt760_088.ChkLst_ImpPDSYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.ChkLst_ImpPDSYesColumn), Value, dt760_088.ChkLst_ImpPDSYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpPDSNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_ImpPDSNoColumn), dt760_088.ChkLst_ImpPDSNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.ChkLst_ImpPDSNoColumn), Value, dt760_088.ChkLst_ImpPDSNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpPDSUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_ImpPDSUnNecColumn), dt760_088.ChkLst_ImpPDSUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.ChkLst_ImpPDSUnNecColumn), Value, dt760_088.ChkLst_ImpPDSUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This String column is not tied in this class to the checklist columns or to the
        ''' date/time pair above. Writing it changes nothing else.
        ''' </summary>
        Public Property ImpPDSEseguito() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ImpPDSEseguitoColumn), dt760_088.ImpPDSEseguitoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.ImpPDSEseguitoColumn), Value, dt760_088.ImpPDSEseguitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is stored as String, while Sys_Identity and Sys_NumDic below are Integer, so
        ''' comparing or combining them needs an explicit conversion.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.Sys_NumArcColumn), dt760_088.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.Sys_NumArcColumn), Value, dt760_088.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column is read through GetFieldInt. What comes back for an empty or null cell
        ''' depends on DataRowBase, not on this property.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_088.Sys_IdentityColumn), dt760_088.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_088.Sys_IdentityColumn), Value, dt760_088.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This uses the same Integer read and write pattern as Sys_Identity and is the last column
        ''' this row class exposes.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_088.Sys_NumDicColumn), dt760_088.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_088.Sys_NumDicColumn), Value, dt760_088.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
