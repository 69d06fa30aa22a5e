/* Scripts every page of the shop uses. */

// A page opened on its own is shown inside the shop's frameset, whose window keeps the cart
// (a shop without frames loads cart.js in every page).
if (window.parent == window && !window.bill_arr1) {
  location.replace('index1.html?' + (location.pathname.split('/').pop() || 'index.html') + '&1');
}

function NavTo(vUrl) { location.href = vUrl; }

// Adds an item to the shop's PayPal cart (PayPal baskets).
function PayPal(vQty, vName, vPrice) {
  window.open('https://www.paypal.com/cart/add=1&business=' + encodeURIComponent(PayPalBusiness) + '&item_name=' + encodeURIComponent(vName) +
    '&amount=' + vPrice + '&quantity=' + vQty, 'cartwin', 'width=800,height=400,scrollbars,location,resizable,status');
}

// The product pictures open as plain links; the light box keeps no history here.
var dhtmlHistory = { add: function () {} };
function countdown() {}

// The products this visitor has viewed (kept in the ViewedProducts cookie by the product pages).
function ShowViewed(vClear) {
  var vList = document.cookie.match(/(^|;\s*)ViewedProducts=([^;]*)/);
  if (vList && vList[2] != '') {
    document.write(unescape(vList[2]) + '<a href="#" onclick="document.cookie=\'ViewedProducts=; expires=Thu, 01 Jan 1970 00:00:00 GMT\'; location.reload(); return false;">' + vClear + '</a>');
  }
}

// Product tabs: the n-th link of a .simpleTabs list shows its n-th .simpleTabsContent.
window.addEventListener('load', function () {
  var vDivs = document.getElementsByTagName('div');
  for (var i = 0; i < vDivs.length; i++) {
    if (vDivs[i].className != 'simpleTabs') continue;
    var vLinks = vDivs[i].getElementsByTagName('a'), vPages = [], vAll = vDivs[i].getElementsByTagName('div');
    for (var j = 0; j < vAll.length; j++) if (vAll[j].className == 'simpleTabsContent') vPages.push(vAll[j]);
    for (var n = 0; n < vLinks.length && n < vPages.length; n++) {
      vLinks[n].onclick = (function (vShown) {
        return function () { for (var k = 0; k < vPages.length; k++) vPages[k].style.display = (k == vShown ? '' : 'none'); return false; };
      })(n);
    }
    if (vLinks.length) vLinks[0].onclick();
  }
});
