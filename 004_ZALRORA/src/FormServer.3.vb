Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net.Sockets
Imports ZALRORA.LibCommon
Imports ZALRORA.LibInterface

Imports MigraDocCore.DocumentObjectModel
Imports MigraDocCore.Rendering
Imports MigraDocCore.DocumentObjectModel.Tables

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

#Region "Codigo generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Friend WithEvents lets any Handles clause in this assembly bind to these columns. Assigning
    ''' a new column object to one of these fields moves those handlers from the old object to the
    ''' new one, so the field and the grid must refer to the same object.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1426 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A text box column sorts when its header is clicked by default, while a checkbox column does
    ''' not, so header clicks act differently across the fields below unless SortMode is set on each
    ''' column.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1427 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A checkbox column reads its cell values as Boolean unless ThreeState is turned on, so any
    ''' data bound to it must convert to True or False.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn297 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' The order of these declarations has no effect on the grid; columns appear in the order they
    ''' are added to a grid's Columns collection, or by their DisplayIndex, so regrouping fields
    ''' here moves nothing on screen.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1433 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1434 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1435 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1436 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A checkbox click changes the cell only in edit mode; the new value is committed, and
    ''' CellValueChanged raised, when the cell leaves edit mode, so code that must react at the
    ''' click has to commit the edit first, for example from CurrentCellDirtyStateChanged.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn299 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Each field is Nothing until an object is assigned to it, and reading a property through it
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1437 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1438 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1439 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1440 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1441 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn300 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1442 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1443 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1444 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1445 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1446 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' One column object can sit in only one grid at a time; adding the object held by one of these
    ''' fields to a second DataGridView throws InvalidOperationException, so a second grid needs its
    ''' own column objects.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn301 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1448 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1449 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1450 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1451 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Setting one of these fields to Nothing removes its Handles bindings without attaching them
    ''' anywhere, while the column stays in its grid, so the grid keeps showing it but its handlers
    ''' stop running.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn302 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1452 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1453 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1454 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1455 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn303 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' When a column's ValueType is not String, typed text is parsed into that type as the edit is
    ''' committed, and text that fails to parse raises the grid's DataError event instead of being
    ''' stored.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1456 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1457 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1458 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1459 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1460 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' With ThreeState turned on, a checkbox column's value type becomes CheckState, with
    ''' Indeterminate as a third state, so switching that property changes what any code or data
    ''' must supply.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn304 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1461 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1462 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1463 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1464 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1465 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn305 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1466 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1467 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1468 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1469 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1470 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Typed input in a text box column is limited to MaxInputLength characters, 32767 by default;
    ''' values set from code or data are not cut to that length, only the editing box is.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn306 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1471 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1472 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1473 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1474 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1475 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn307 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Because these fields are Friend, any code in the same assembly can change or replace these
    ''' columns, while code in other assemblies cannot reach them through the form.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1476 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1477 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1478 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1479 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1480 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn308 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1481 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1482 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1483 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A cell shows its formatted value, so a column's DefaultCellStyle Format and NullValue change
    ''' what appears for numbers, dates and empty values without changing the stored value.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1484 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The gaps in the numeric suffixes carry no meaning. Code that needs a particular column
    ''' should find it through its field or its grid, not by building the name from a number.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn309 As System.Windows.Forms.DataGridViewCheckBoxColumn


#End Region

End Class
