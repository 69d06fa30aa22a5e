/* The rollover category menu: an item's sub menu shows while the mouse is over it. */
window.addEventListener('load', function () {
  var vItems = document.querySelectorAll('.glossymenu li');
  for (var i = 0; i < vItems.length; i++) {
    var vSub = vItems[i].getElementsByTagName('ul')[0];
    if (!vSub) continue;
    vItems[i].onmouseover = (function (vList) { return function () { vList.style.display = 'block'; }; })(vSub);
    vItems[i].onmouseout = (function (vList) { return function () { vList.style.display = 'none'; }; })(vSub);
  }
});
