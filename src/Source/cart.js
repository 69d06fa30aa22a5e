/* The shop's cart. It lives in the frameset window (index.html), which every page reaches as "parent";
   a shop without frames loads it in every page. The cart is kept in sessionStorage between loads. */
var bill_ix = 0, bill_arr1 = [], bill_arr2 = [], bill_arr3 = [], bill_arr4 = [], bill_item_ix = [], bill_id = [], bill_notax = [];
var total_price = 0, var_notax = 0, coupon_total = 0, coupon_code = '', actual_deliverycost = 0;
var Referral = (location.search.match(/[?&]ref=([^&]*)/) || ['', ''])[1];
var ExtraField1 = '', ExtraField2 = '', ExtraField3 = '', ExtraField4 = '', ExtraField5 = '', ExtraField6 = '', ExtraField7 = '', ExtraField8 = '';

function round_amount(vValue) { return Math.round(Number(vValue) * 100) / 100; }
function formatCurrency(vValue) { return Number(vValue).toFixed(2); }

// Adds qty of a product (name with its options, unit price, unit weight) to the cart.
function order(vQty, vName, vPrice, vWeight, vGroup, vNoTax, vID, vInv, vImage) {
  vQty = parseInt(vQty, 10) || 1;
  var i = 0;
  while (i < bill_ix && !(bill_arr1[i] == vName && bill_arr2[i] == Number(vPrice))) i++;
  if (i == bill_ix) {
    bill_arr1[i] = vName; bill_arr2[i] = Number(vPrice); bill_arr3[i] = 0; bill_arr4[i] = Number(vWeight) || 0;
    bill_id[i] = vID; bill_notax[i] = (vNoTax == 'True'); bill_ix++;
  }
  bill_arr3[i] += vQty;
  cart_changed();
}

// The same for shops that keep stock: vInv is what is left of the product.
function add_order(vQty, vName, vPrice, vWeight, vGroup, vNoTax, vID, vInv, vImage) {
  if ((parseInt(vQty, 10) || 1) > Number(vInv)) { alert('Sorry, only ' + vInv + ' left in stock.'); return; }
  order(vQty, vName, vPrice, vWeight, vGroup, vNoTax, vID, vInv, vImage);
}

function delete_cart(vIndex) {
  var vLists = [bill_arr1, bill_arr2, bill_arr3, bill_arr4, bill_id, bill_notax];
  for (var i = 0; i < vLists.length; i++) vLists[i].splice(vIndex, 1);
  bill_ix--;
  cart_changed();
}

function cart_totals() {
  total_price = 0; var_notax = 0; bill_item_ix = [];
  for (var i = 0; i < bill_ix; i++) {
    bill_item_ix[i] = i;
    total_price += bill_arr2[i] * bill_arr3[i];
    if (bill_notax[i]) var_notax += bill_arr2[i] * bill_arr3[i];
  }
}

// Totals and keeps the cart, then shows it.
function cart_changed() {
  cart_totals();
  try { sessionStorage.setItem('scs_cart', JSON.stringify([bill_arr1, bill_arr2, bill_arr3, bill_arr4, bill_id, bill_notax])); } catch (e) {}
  if (frames['toolbar']) frames['toolbar'].location.reload();
  if (frames['main']) frames['main'].location.href = 'basket.html'; else location.href = 'basket.html';
}

try {
  var vKept = JSON.parse(sessionStorage.getItem('scs_cart'));
  if (vKept) {
    bill_arr1 = vKept[0]; bill_arr2 = vKept[1]; bill_arr3 = vKept[2]; bill_arr4 = vKept[3]; bill_id = vKept[4]; bill_notax = vKept[5];
    bill_ix = bill_arr1.length;
    cart_totals();
  }
} catch (e) {}
