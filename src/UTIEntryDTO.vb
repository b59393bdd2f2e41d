Namespace Cylaza.Sysatro.CAS.Core
    ''' <summary>
    ''' One UTI entry as the form posts it: the header fields, and one row of lab values and one
    ''' antibiotic course. The header object is also the first of the ten rows.
    ''' </summary>
    Public Class UTIEntryDTO
        Public Property Mhcode As String
        Public Property Docode As String
        Public Property Uscode As String
        Public Property Ptno As String
        Public Property Ipno As String
        Public Property Diagnosis As String
        Public Property BriefHistory As String
        Public Property DeviceInsDate As Date
        Public Property EventDate As Date
        Public Property CathDays As String
        Public Property EventTypes As String
        Public Property PatTransfer As String
        Public Property PatAnyFever As String
        Public Property PatAnyUrgency As String
        Public Property PatAnyFrequency As String
        Public Property PatAnyDysuria As String
        Public Property PatAnySuprapubic As String
        Public Property PatAnyVertebral As String
        Public Property PatAnyPain As String
        Public Property PatBelowFever As String
        Public Property PatBelowHypothermia As String
        Public Property PatBelowApnea As String
        Public Property PatBelowBradycardia As String
        Public Property PatBelowVomit As String
        Public Property PatBelowDysuria As String
        Public Property LabBloodCulture As String
        Public Property LabPositive As String
        Public Property LabMicro As String
        Public Property LabOnePositive As String
        Public Property EntryDate As Date
        Public Property TLCValue As String
        Public Property UrineRE As String
        Public Property UrineCS As String
        Public Property BloodCS As String
        Public Property AntibioName As String
        Public Property AntibioStart As Date
        Public Property AntibioStop As Date
        Public Property AntibioDays As String
        Public Property DMValue As String
        Public Property AnyOther As String
        Public Property ReCatheter As String
        Public Property PrevHistory As String
        Public Property ProlongStay As String
        Public Property PatOutcome As String
        ''' <summary>Empty for a new entry, else the serial (UEN_SLNO) of the entry it replaces.</summary>
        Public Property NewPageMode As String
    End Class
End Namespace
