// The eye-examination page's script: the functions its server code and controls call, the tabs,
// the hidden fields that Save reads, and the diplopia chart.

function ShowSuccess() {
    alert('The eye examination is saved.');
}

function ShowError(title, text) {
    alert(title + ': ' + text);
}

// onkeypress of number fields: digits only (control keys pass).
function NumbersOnly(e) {
    var c = e.which || e.keyCode;
    return c < 32 || (c >= 48 && c <= 57);
}

// onkeypress of decimal fields: digits and one dot.
function numDotOnly(e) {
    var c = e.which || e.keyCode, field = e.target || e.srcElement;
    return NumbersOnly(e) || (c === 46 && field.value.indexOf('.') < 0);
}

// Save reads these powers from hidden fields. Where the page has the visible box (txtX for
// hdntxtX), the box shows the hidden value; where the box was lost, the hidden field is shown.
function showHiddenValues() {
    $('input[id^=hdntxt], input[id^=hdnDialArm]').each(function () {
        var box = document.getElementById(this.id.substring(3));
        if (box && this.id.indexOf('hdntxt') === 0) box.value = this.value;
        else this.type = 'text';
    });
}

function keepHiddenValues() {
    $('input[id^=hdntxt]').each(function () {
        var box = document.getElementById(this.id.substring(3));
        if (box) this.value = box.value;
    });
}

// The diplopia chart (img.ImgDraw): a canvas in its place shows the image and takes mouse strokes.
function setUpChart() {
    $('img.ImgDraw').not('.ready').each(function () {
        var img = $(this).addClass('ready').hide()[0];
        var canvas = $('<canvas class="ImgDrawCanvas" style="border: 1px solid #999; cursor: crosshair;"></canvas>').insertAfter(img)[0];
        var context = canvas.getContext('2d'), last = null;
        // A chart loaded with the examination is kept on save, like one drawn now.
        $(canvas).data('drawing', (img.getAttribute('src') || '').indexOf('data:') === 0);
        var paint = function () {
            canvas.width = img.naturalWidth || 300;
            canvas.height = img.naturalHeight || 300;
            context.fillStyle = '#fff';
            context.fillRect(0, 0, canvas.width, canvas.height);
            if (img.naturalWidth) context.drawImage(img, 0, 0);
        };
        if (img.complete) paint(); else $(img).on('load error', paint);
        var point = function (e) {
            var box = canvas.getBoundingClientRect();
            return { x: e.clientX - box.left, y: e.clientY - box.top };
        };
        $(canvas).on('mousedown', function (e) { last = point(e); });
        $(canvas).on('mousemove', function (e) {
            if (!last) return;
            var next = point(e);
            context.beginPath();
            context.moveTo(last.x, last.y);
            context.lineTo(next.x, next.y);
            context.stroke();
            last = next;
            $(canvas).data('drawing', true);
        });
        $(document).on('mouseup', function () { last = null; });
    });
}

// btSave's onclick, before its postback; the server enables the button again.
function SaveWithImages() {
    keepHiddenValues();
    var canvas = $('canvas.ImgDrawCanvas');
    if (canvas.length && canvas.data('drawing')) {
        $('#hdnImgEditor').val(canvas[0].toDataURL('image/png'));
        $('#hdnIsSignature').val('Y');
    } else {
        $('#hdnIsSignature').val('');
    }
    $('#btSave').attr('disabled', 'disabled');
}

// The tab headers switch between the panels their links name.
$(document).on('click', '#TabSection a', function (e) {
    e.preventDefault();
    $('#TabSection a').removeClass('active').each(function () { $($(this).attr('href')).hide(); });
    $($(this).attr('href')).show();
    $(this).addClass('active');
    showDilatedWithTab3();
});

// tab3_1, the dilated refraction, belongs to the Orthoptic Check Up panel tab3: it shows and hides with it.
function showDilatedWithTab3() {
    $('#tab3_1').css('display', $('#tab3').css('display'));
}

// ASP.NET AJAX calls pageLoad after the full load and after every partial postback.
function pageLoad() {
    showHiddenValues();
    setUpChart();
    showDilatedWithTab3();
}
