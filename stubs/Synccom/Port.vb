' Stand-in for the USB HDLC card (Synccom.Port): no card is here, so this port holds its
' registers, queues the frames it is given as received and keeps the frames written to it.
' It reports no licence code: the upper half of VSTR is never 1.
Imports System.Collections.Generic
Imports System.Threading

Namespace Synccom

    Public Class Registers
        Public Property CCR0 As UInteger
        Public Property CCR1 As UInteger
        Public Property CCR2 As UInteger
        Public Property FCR As UInteger
        Public ReadOnly Property VSTR As UInteger = 0UI
        Public Property STAR As UInteger
        Public Property BGR As UInteger
        Public Property SSR As UInteger
        Public Property SMR As UInteger
        Public Property TSR As UInteger
        Public Property TMR As UInteger
        Public Property RAR As UInteger
        Public Property RAMR As UInteger
        Public Property PPR As UInteger
        Public Property TCR As UInteger
    End Class

    Public Class Port
        Private ReadOnly _received As New Queue(Of Byte())
        Private ReadOnly _written As New Queue(Of Byte())

        Public ReadOnly Property PortNumber As Integer
        Public ReadOnly Property Registers As New Registers
        Public Property AppendStatus As Boolean
        Public Property AppendTimestamp As Boolean
        Public Property RxMultiple As Boolean
        Public Property TxModifiers As Integer
        Public Property Clock As UInteger

        Public Sub New(portNumber As Integer)
            Me.PortNumber = portNumber
        End Sub

        Public Sub ClockFrequency(hz As UInteger)
            Clock = hz
        End Sub

        ''' <summary>Discards every received frame still queued.</summary>
        Public Sub Purge()
            SyncLock _received
                _received.Clear()
            End SyncLock
        End Sub

        ''' <summary>One received frame plus one trailing status byte, or an empty array after the timeout.</summary>
        Public Function Read(size As UInteger, timeoutMs As UInteger) As Byte()
            SyncLock _received
                Dim deadline = Environment.TickCount + CInt(timeoutMs)
                While _received.Count = 0
                    Dim left = deadline - Environment.TickCount
                    If left <= 0 Then Return New Byte() {}
                    Monitor.Wait(_received, left)
                End While
                Dim frame = _received.Dequeue()
                Dim n = Math.Min(frame.Length, CInt(size) - 1)
                Dim R(n) As Byte
                Array.Copy(frame, R, n)
                Return R
            End SyncLock
        End Function

        Public Function Write(frame As Byte()) As UInteger
            SyncLock _written
                _written.Enqueue(CType(frame.Clone(), Byte()))
                Monitor.PulseAll(_written)
            End SyncLock
            Return CUInt(frame.Length)
        End Function

        ''' <summary>Queues a frame as if the controller had sent it on the bus.</summary>
        Public Sub ReceiveFrame(frame As Byte())
            SyncLock _received
                _received.Enqueue(CType(frame.Clone(), Byte()))
                Monitor.PulseAll(_received)
            End SyncLock
        End Sub

        ''' <summary>The next frame written to the bus, or Nothing when none comes within the timeout.</summary>
        Public Function TakeWritten(timeoutMs As Integer) As Byte()
            SyncLock _written
                Dim deadline = Environment.TickCount + timeoutMs
                While _written.Count = 0
                    Dim left = deadline - Environment.TickCount
                    If left <= 0 Then Return Nothing
                    Monitor.Wait(_written, left)
                End While
                Return _written.Dequeue()
            End SyncLock
        End Function
    End Class

End Namespace
