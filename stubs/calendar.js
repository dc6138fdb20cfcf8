// Stand-in for the hospital system's calendar script, served at /Scripts/calendar.js.
// NewCal(id, format) opens jQuery UI's datepicker on the field; the one format the page asks
// for, 'ddmmyyyy', is written day/month/year (dd/mm/yyyy). Choosing a day fires the field's change.
function NewCal(id, format) {
    $('#' + id).datepicker({ dateFormat: 'dd/mm/yy', changeMonth: true, changeYear: true }).datepicker('show');
}
