' Declares the child controls of JIFS, a UnitBaseControl, each as a Friend WithEvents field so
' that methods of the class can handle its events with Handles clauses. Most fields come in sets
' keyed by the suffixes P, Q, R and S: four valrevexChTblJifs and four ChTblJifs2 channel tables,
' and sixteen valrevexBerCvJifShare fields named Loc or Far with Ber or Cnt. The slot combo boxes
' cover only P, Q and R. A group box, two op-mode combo boxes, a header, a check box and one
' valrevexJvtData table complete the set.
Partial Class JIFS
        
    Inherits UnitBaseControl
    
    Friend WithEvents SlotR As valrevexComboBox
    
    Friend WithEvents SlotQ As valrevexComboBox
    
    Friend WithEvents SlotP As valrevexComboBox
    
    Friend WithEvents jvtDataTable As valrevexJvtData
    
    Friend WithEvents DS0ChannelsS As valrevexChTblJifs
    
    Friend WithEvents DS0ChannelsR As valrevexChTblJifs
    
    Friend WithEvents DS0ChannelsQ As valrevexChTblJifs
    
    Friend WithEvents DS0ChannelsS2 As ChTblJifs2
    
    Friend WithEvents DS0ChannelsR2 As ChTblJifs2
    
    Friend WithEvents DS0ChannelsQ2 As ChTblJifs2
    
    Friend WithEvents LocBerS2 As valrevexBerCvJifShare
    
    Friend WithEvents FarBerP2 As valrevexBerCvJifShare
    
    Friend WithEvents FarBerQ2 As valrevexBerCvJifShare
    
    Friend WithEvents FarBerR2 As valrevexBerCvJifShare
    
    Friend WithEvents FarCntP2 As valrevexBerCvJifShare
    
    Friend WithEvents FarCntQ2 As valrevexBerCvJifShare
    
    Friend WithEvents FarCntR2 As valrevexBerCvJifShare
    
    Friend WithEvents LocCntP2 As valrevexBerCvJifShare
    
    Friend WithEvents LocBerP2 As valrevexBerCvJifShare
    
    Friend WithEvents LocCntQ2 As valrevexBerCvJifShare
    
    Friend WithEvents LocBerQ2 As valrevexBerCvJifShare
    
    Friend WithEvents LocCntR2 As valrevexBerCvJifShare
    
    Friend WithEvents LocBerR2 As valrevexBerCvJifShare
    
    Friend WithEvents FarBerS2 As valrevexBerCvJifShare
    
    Friend WithEvents LocCntS2 As valrevexBerCvJifShare
    
    Friend WithEvents FarCntS2 As valrevexBerCvJifShare
    
    Friend WithEvents grbMode As System.Windows.Forms.GroupBox
    
    Friend WithEvents OpModeAwake As valrevexComboBox
    
    Friend WithEvents OpModeSleep As valrevexComboBox
    
    Friend WithEvents lblOpMode As valrevexHeader
    
    Friend WithEvents DS0ChannelsP As valrevexChTblJifs
    
    Friend WithEvents EvolutionMode As valrevexCheckBox
    
    Friend WithEvents DS0ChannelsP2 As ChTblJifs2
End Class
