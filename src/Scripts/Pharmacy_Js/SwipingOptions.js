// Keypress filter of the amount and card-number boxes: a digit or the decimal point goes in,
// control keys (backspace, tab, arrows, enter) still work, any other key is refused.
function numOnly(event) {
    var code = event.charCode !== undefined ? event.charCode : event.keyCode;
    if (code < 32) {
        return true;
    }
    var key = String.fromCharCode(code);
    return (key >= '0' && key <= '9') || key === '.';
}
