/* The tree view category menu: d = new dTree('d'); d.add(id, parentId, name, url); document.write(d). */
function dTree(vName) { this.name = vName; this.nodes = []; }
dTree.prototype.add = function (vID, vParent, vName, vUrl) { this.nodes.push({ id: vID, pid: vParent, name: vName, url: vUrl }); };
dTree.prototype.branch = function (vParent) {
  var vHtml = '';
  for (var i = 0; i < this.nodes.length; i++) {
    var vNode = this.nodes[i];
    if (vNode.pid != vParent) continue;
    var vSub = this.branch(vNode.id);
    vHtml += '<div class="dTreeNode">' +
      (vSub ? '<a href="#" class="node" onclick="var c = this.parentNode.lastChild; c.style.display = (c.style.display == \'none\' ? \'\' : \'none\'); return false;">&plusmn;</a> ' : '') +
      (vNode.url ? '<a class="node" href="' + vNode.url + '">' + vNode.name + '</a>' : vNode.name) +
      (vSub ? '<div class="clip" style="padding-left: 12px">' + vSub + '</div>' : '') + '</div>';
  }
  return vHtml;
};
dTree.prototype.toString = function () { return '<div class="dtree" id="' + this.name + '">' + this.branch(-1) + '</div>'; };
dTree.prototype.show = function (vOpen) {
  var vDivs = document.getElementById(this.name).getElementsByTagName('div');
  for (var i = 0; i < vDivs.length; i++) if (vDivs[i].className == 'clip') vDivs[i].style.display = (vOpen ? '' : 'none');
};
dTree.prototype.openAll = function () { this.show(true); };
dTree.prototype.closeAll = function () { this.show(false); };
