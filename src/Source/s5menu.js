/* The pulldown category menu: a click on an item opens or closes its sub items, after vSpeed x 20 ms;
   with vCloseOthers the other open items close. */
function s5menu(vSpeed, vCloseOthers) {
  var vItems = document.querySelectorAll('ul#menu > li');
  for (var i = 0; i < vItems.length; i++) {
    var vSub = vItems[i].getElementsByTagName('ol')[0];
    if (!vSub) continue;
    vItems[i].getElementsByTagName('a')[0].onclick = (function (vList) {
      return function () {
        var vOpen = (vList.style.display != 'block');
        setTimeout(function () {
          if (vCloseOthers) { var vAll = document.querySelectorAll('ul#menu ol'); for (var k = 0; k < vAll.length; k++) vAll[k].style.display = 'none'; }
          vList.style.display = (vOpen ? 'block' : 'none');
        }, vSpeed * 20);
        return false;
      };
    })(vSub);
  }
}
