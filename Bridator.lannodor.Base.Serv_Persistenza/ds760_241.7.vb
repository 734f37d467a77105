' Gives typed access to the cells of one row of table 760_241 through properties on the row class
' nested in the ds760_241 data set. Each property finds its column through dt760_241. It reads
' with a base-class helper, GetFieldShort or GetFieldlong, and writes with SetField, passing the
' cell's current value, the new value and the column name. Two Short columns accept only 0 or 1 on
' assignment. Every Long column has a read/write property plus a read-only overload that passes a
' caller-chosen Boolean on to GetFieldlong.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient



Partial Public Class ds760_241
    Inherits DataSetBase


  Partial Public Class _760_241Row
    Inherits DataRowBase


    ''' <summary>
    ''' Short flag column limited to 0 and 1 when written; the getter does no range check of its own
    ''' and returns whatever GetFieldShort gives back.
    ''' </summary>
    Public Property Calc_Ires() As Short

      Get
        Return GetFieldShort(Me(dt760_241.Calc_IresColumn), dt760_241.Calc_IresColumn.ColumnName)
      End Get


      Set(ByVal Value As Short)

        ' The test turns the value into text and searches for it inside "0|1". For 0 it finds "0"
        ' and for 1 it finds "1", while 2 gives "2" and -1 gives "-1", and neither occurs in the
        ' string. So the accepted set is exactly the numerals that appear in this text.
        If Not ("0|1").Contains(Value.ToString()) Then

          ' A rejected value only shows a message box. Nothing is written and no exception is
          ' raised, so the column keeps bridator previous value and the caller cannot tell that the
          ' assignment failed.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Ires della tabella 760_241", Value.ToString))

        Else

          ' Reached only for 0 or 1; the current cell value goes along with the new value and the
          ' column name, so SetField sees both before and after.
          Me.SetField(Me(dt760_241.Calc_IresColumn), Value, dt760_241.Calc_IresColumn.ColumnName)

        End If

      End Set

    End Property


    ''' <summary>
    ''' Long column accessor. The getter always passes False as the third argument of GetFieldlong,
    ''' so it returns the same as CN1ReddMin_Ires(False).
    ''' </summary>
    Overloads Property CN1ReddMin_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN1ReddMin_IresColumn), dt760_241.CN1ReddMin_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Unlike the Short flags, the Long setters check nothing: any Long value goes straight to
        ' SetField.
        Me.SetField(Me(dt760_241.CN1ReddMin_IresColumn), Value, dt760_241.CN1ReddMin_IresColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload that lets the caller choose the Boolean GetFieldlong receives; it has no
    ''' setter, so writes must go through the parameterless form.
    ''' </summary>
    Overloads ReadOnly Property CN1ReddMin_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN1ReddMin_IresColumn), dt760_241.CN1ReddMin_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Same getter/setter/overload pattern as CN1ReddMin_Ires. Each block names its column object
    ''' several times, in the indexer and for the name argument. A copied block must change every
    ''' reference, or it will read one column while reporting another's name.
    ''' </summary>
    Overloads Property CN1_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN1_IresColumn), dt760_241.CN1_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN1_IresColumn), Value, dt760_241.CN1_IresColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The overload differs from CN1_Ires() only in the flag it forwards, so both read the same
    ''' cell.
    ''' </summary>
    Overloads ReadOnly Property CN1_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN1_IresColumn), dt760_241.CN1_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    Overloads Property CN2_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN2_IresColumn), dt760_241.CN2_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN2_IresColumn), Value, dt760_241.CN2_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN2_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN2_IresColumn), dt760_241.CN2_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    Overloads Property CN3DaCS_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3DaCS_IresColumn), dt760_241.CN3DaCS_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN3DaCS_IresColumn), Value, dt760_241.CN3DaCS_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN3DaCS_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3DaCS_IresColumn), dt760_241.CN3DaCS_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    Overloads Property CN3DaRSPiena_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3DaRSPiena_IresColumn), dt760_241.CN3DaRSPiena_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN3DaRSPiena_IresColumn), Value, dt760_241.CN3DaRSPiena_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN3DaRSPiena_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3DaRSPiena_IresColumn), dt760_241.CN3DaRSPiena_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


   
    ''' <summary>
    ''' Second Short flag with the same 0/1 gate as Calc_Ires; a rejected value leaves the cell
    ''' unchanged here as well.
    ''' </summary>
    Public Property CN3_Flag_Ires() As Short

      Get
        Return GetFieldShort(Me(dt760_241.CN3_Flag_IresColumn), dt760_241.CN3_Flag_IresColumn.ColumnName)
      End Get


      Set(ByVal Value As Short)

        ' Substring test as in Calc_Ires: with the text "0|1", only 0 and 1 pass, and any other
        ' Short falls to the message branch.
        If Not ("0|1").Contains(Value.ToString()) Then

          ' MsgBox is modal, so the setter does not return until the user closes the box; only
          ' then does the caller continue, with the cell untouched.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CN3_Flag_Ires della tabella 760_241", Value.ToString))

        Else

          ' Same write path as Calc_Ires, reached only after the value passed the 0/1 test.
          Me.SetField(Me(dt760_241.CN3_Flag_IresColumn), Value, dt760_241.CN3_Flag_IresColumn.ColumnName)

        End If

      End Set

    End Property


    ''' <summary>
    ''' First of three Long columns CN3c1_Ires to CN3c3_Ires; each pair follows the CN1ReddMin_Ires
    ''' pattern, with the flag fixed at False in the plain getter.
    ''' </summary>
    Overloads Property CN3c1_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3c1_IresColumn), dt760_241.CN3c1_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN3c1_IresColumn), Value, dt760_241.CN3c1_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN3c1_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3c1_IresColumn), dt760_241.CN3c1_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Bound to CN3c2_IresColumn throughout; keep the indexer column and the name argument matched
    ''' when editing.
    ''' </summary>
    Overloads Property CN3c2_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3c2_IresColumn), dt760_241.CN3c2_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN3c2_IresColumn), Value, dt760_241.CN3c2_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN3c2_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3c2_IresColumn), dt760_241.CN3c2_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Last of the CN3c group; setting it writes only its own cell and does not touch CN3c1_Ires or
    ''' CN3c2_Ires.
    ''' </summary>
    Overloads Property CN3c3_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3c3_IresColumn), dt760_241.CN3c3_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN3c3_IresColumn), Value, dt760_241.CN3c3_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN3c3_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN3c3_IresColumn), dt760_241.CN3c3_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Start of four Long columns CN4c1_Ires to CN4c4_Ires, all plain Long accessors with no
    ''' validation on write.
    ''' </summary>
    Overloads Property CN4c1_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN4c1_IresColumn), dt760_241.CN4c1_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN4c1_IresColumn), Value, dt760_241.CN4c1_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN4c1_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN4c1_IresColumn), dt760_241.CN4c1_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Reading CN4c2_Ires and CN4c2_Ires(False) gives the same result, because the plain getter
    ''' hard-codes False.
    ''' </summary>
    Overloads Property CN4c2_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN4c2_IresColumn), dt760_241.CN4c2_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN4c2_IresColumn), Value, dt760_241.CN4c2_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN4c2_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN4c2_IresColumn), dt760_241.CN4c2_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Same accessor pair bound to CN4c3_IresColumn.
    ''' </summary>
    Overloads Property CN4c3_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN4c3_IresColumn), dt760_241.CN4c3_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN4c3_IresColumn), Value, dt760_241.CN4c3_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN4c3_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN4c3_IresColumn), dt760_241.CN4c3_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Last of the CN4c group, bound to CN4c4_IresColumn.
    ''' </summary>
    Overloads Property CN4c4_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN4c4_IresColumn), dt760_241.CN4c4_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN4c4_IresColumn), Value, dt760_241.CN4c4_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN4c4_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN4c4_IresColumn), dt760_241.CN4c4_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Single Long column CN5_Ires with the usual read/write property and flag-forwarding overload.
    ''' </summary>
    Overloads Property CN5_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN5_IresColumn), dt760_241.CN5_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN5_IresColumn), Value, dt760_241.CN5_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN5_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN5_IresColumn), dt760_241.CN5_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' First of the CN6 Long columns; like the rest, it passes values unchanged to SetField and
    ''' GetFieldlong.
    ''' </summary>
    Overloads Property CN6DaCS22_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN6DaCS22_IresColumn), dt760_241.CN6DaCS22_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN6DaCS22_IresColumn), Value, dt760_241.CN6DaCS22_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN6DaCS22_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN6DaCS22_IresColumn), dt760_241.CN6DaCS22_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Bound to CN6DaNX87c3_IresColumn; the name is used as it stands in both the indexer and the
    ''' name argument.
    ''' </summary>
    Overloads Property CN6DaNX87c3_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN6DaNX87c3_IresColumn), dt760_241.CN6DaNX87c3_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN6DaNX87c3_IresColumn), Value, dt760_241.CN6DaNX87c3_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN6DaNX87c3_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN6DaNX87c3_IresColumn), dt760_241.CN6DaNX87c3_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Same pattern for CN6DaMX25c2_IresColumn.
    ''' </summary>
    Overloads Property CN6DaMX25c2_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN6DaMX25c2_IresColumn), dt760_241.CN6DaMX25c2_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN6DaMX25c2_IresColumn), Value, dt760_241.CN6DaMX25c2_IresColumn.ColumnName)
      End Set
    End Property
    Overloads ReadOnly Property CN6DaMX25c2_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN6DaMX25c2_IresColumn), dt760_241.CN6DaMX25c2_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Last Long column of the row class, with the same pair of accessors as the others.
    ''' </summary>
    Overloads Property CN6RispEn_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN6RispEn_IresColumn), dt760_241.CN6RispEn_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_241.CN6RispEn_IresColumn), Value, dt760_241.CN6RispEn_IresColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload for CN6RispEn_Ires; the Boolean is forwarded unchanged as GetFieldlong's
    ''' third argument, so the helper, not this class, decides its effect.
    ''' </summary>
    Overloads ReadOnly Property CN6RispEn_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_241.CN6RispEn_IresColumn), dt760_241.CN6RispEn_IresColumn.ColumnName, bolNegative)
      End Get
    End Property


 
  End Class

 
  
   
End Class
