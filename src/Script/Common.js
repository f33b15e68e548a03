// The store pages' own client functions.

// Shows a message of the given type (Info, Warning, Error) at the top of the page.
function ShowError(type, message) {
    var box = document.getElementById('divShowError');
    if (!box) {
        box = document.createElement('div');
        box.id = 'divShowError';
        document.body.insertBefore(box, document.body.firstChild);
    }
    box.className = 'ShowError ' + type;
    box.textContent = type + ': ' + message;
}

// Lets only digits through a key press.
function numOnly(e) {
    var key = e.which || e.keyCode;
    return key < 32 || (key >= 48 && key <= 57);
}

// Refuses the apostrophe.
function CheckApostrophe(e) {
    return (e.which || e.keyCode) !== 39;
}

// Opens jQuery UI's calendar on the date box; the picked date is written as dd/mm/yyyy.
function NewCal(id, format) {
    $('#' + id).datepicker({ dateFormat: 'dd/mm/yy' }).datepicker('show');
}
