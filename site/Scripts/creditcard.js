// Card number checks for Default.aspx: checkCreditCard(number, cardType) answers whether the number suits the card
// type (its prefix and length) and passes the Luhn check; when it doesn't, ccErrorNo indexes the reason in ccErrors.
var ccErrorNo = 0;
var ccErrors = [
    'Unknown card type',
    'No card number provided',
    'Credit card number is in invalid format',
    'Credit card number is invalid',
    'Credit card number has an inappropriate number of digits'
];

var ccCards = {
    Visa: { prefixes: /^4/, lengths: [13, 16] },
    MasterCard: { prefixes: /^5[1-5]/, lengths: [16] },
    AmEx: { prefixes: /^3[47]/, lengths: [15] }
};

function checkCreditCard(cardNumber, cardType) {
    var card = ccCards[cardType];
    if (!card) { ccErrorNo = 0; return false; }
    if (!cardNumber) { ccErrorNo = 1; return false; }
    var number = String(cardNumber).replace(/[\s-]/g, '');
    if (!/^[0-9]{13,19}$/.test(number)) { ccErrorNo = 2; return false; }
    var sum = 0;
    for (var i = 0; i < number.length; i++) {
        var digit = +number.charAt(number.length - 1 - i);
        if (i % 2 == 1) { digit *= 2; if (digit > 9) digit -= 9; }
        sum += digit;
    }
    if (sum % 10 != 0 || !card.prefixes.test(number)) { ccErrorNo = 3; return false; }
    if (card.lengths.indexOf(number.length) < 0) { ccErrorNo = 4; return false; }
    return true;
}
