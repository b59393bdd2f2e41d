Imports System.Web.Services
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.Core
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Partial Public Class NS_UTIEntryForm
    Inherits System.Web.UI.Page

    'Box1

    'Box1 Checklists

    'Box2

    'Lab 1
    'Lab 2
    'Lab 3
    'Lab 4
    'Lab 5
    'Lab 6

End Class
