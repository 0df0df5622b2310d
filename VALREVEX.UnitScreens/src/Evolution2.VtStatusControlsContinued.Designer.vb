#Region " Option Statements "

Option Explicit On
Option Strict On
Option Infer On

#End Region

#Region " Imports "

Imports ValrevexControls
Imports Defs

#End Region

Partial Public Class Evolution2
    Inherits UnitBaseControl

#Region " Component Designer variables "

    Friend WithEvents CbwStatus42 As valrevexLabel
    Friend WithEvents CbwStatus41 As valrevexLabel
    Friend WithEvents WanStatus40 As valrevexLabel
    Friend WithEvents WanStatus39 As valrevexLabel
    Friend WithEvents CbwStatus40 As valrevexLabel
    Friend WithEvents CbwStatus39 As valrevexLabel
    Friend WithEvents WanStatus38 As valrevexLabel
    Friend WithEvents WanStatus37 As valrevexLabel
    Friend WithEvents CbwStatus38 As valrevexLabel
    Friend WithEvents CbwStatus37 As valrevexLabel
    Friend WithEvents WanStatus36 As valrevexLabel
    Friend WithEvents WanStatus35 As valrevexLabel
    Friend WithEvents CbwStatus36 As valrevexLabel
    Friend WithEvents CbwStatus35 As valrevexLabel
    Friend WithEvents WanStatus34 As valrevexLabel
    Friend WithEvents WanStatus33 As valrevexLabel
    Friend WithEvents CbwStatus34 As valrevexLabel
    Friend WithEvents CbwStatus33 As valrevexLabel
    Friend WithEvents WanStatus32 As valrevexLabel
    Friend WithEvents WanStatus31 As valrevexLabel
    Friend WithEvents CbwStatus32 As valrevexLabel
    Friend WithEvents CbwStatus31 As valrevexLabel
    Friend WithEvents lblVtStatusCol3 As System.Windows.Forms.Label
    Friend WithEvents WanStatus30 As valrevexLabel
    Friend WithEvents WanStatus29 As valrevexLabel
    Friend WithEvents lblWanStatusCol3 As System.Windows.Forms.Label
    Friend WithEvents CbwStatus30 As valrevexLabel
    Friend WithEvents lblVtStatus42 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus36 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus38 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus32 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus41 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus35 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus40 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus34 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus37 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus31 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus39 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus33 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus30 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus29 As System.Windows.Forms.Label
    Friend WithEvents CbwStatus29 As valrevexLabel
    Friend WithEvents lblCbwStatusCol3 As System.Windows.Forms.Label
    Friend WithEvents WanStatus28 As valrevexLabel
    Friend WithEvents WanStatus27 As valrevexLabel
    Friend WithEvents CbwStatus28 As valrevexLabel
    Friend WithEvents CbwStatus27 As valrevexLabel
    Friend WithEvents WanStatus26 As valrevexLabel
    Friend WithEvents WanStatus25 As valrevexLabel
    Friend WithEvents CbwStatus26 As valrevexLabel
    Friend WithEvents CbwStatus25 As valrevexLabel
    Friend WithEvents WanStatus24 As valrevexLabel
    Friend WithEvents WanStatus23 As valrevexLabel
    Friend WithEvents CbwStatus24 As valrevexLabel
    Friend WithEvents CbwStatus23 As valrevexLabel
    Friend WithEvents WanStatus22 As valrevexLabel
    Friend WithEvents WanStatus21 As valrevexLabel
    Friend WithEvents CbwStatus22 As valrevexLabel
    Friend WithEvents CbwStatus21 As valrevexLabel
    Friend WithEvents WanStatus20 As valrevexLabel
    Friend WithEvents WanStatus19 As valrevexLabel
    Friend WithEvents CbwStatus20 As valrevexLabel
    Friend WithEvents CbwStatus19 As valrevexLabel
    Friend WithEvents WanStatus18 As valrevexLabel
    Friend WithEvents WanStatus17 As valrevexLabel
    Friend WithEvents CbwStatus18 As valrevexLabel
    Friend WithEvents CbwStatus17 As valrevexLabel
    Friend WithEvents lblVtStatusCol2 As System.Windows.Forms.Label
    Friend WithEvents WanStatus16 As valrevexLabel
    Friend WithEvents WanStatus15 As valrevexLabel
    Friend WithEvents lblWanStatusCol2 As System.Windows.Forms.Label
    Friend WithEvents CbwStatus16 As valrevexLabel
    Friend WithEvents lblVtStatus28 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus22 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus24 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus18 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus27 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus21 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus26 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus20 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus23 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus17 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus25 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus19 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus16 As System.Windows.Forms.Label
    Friend WithEvents lblVtStatus15 As System.Windows.Forms.Label

#End Region

End Class
