/* The search box: lists the products whose name or words (sd, from searchdata.js) hold the text typed. */
function search_form(vForm) {
  var vText = vForm.d.value.toLowerCase(), vFound = '', n = 0;
  for (var i = 0; i < sd.length; i++) {
    if ((sd[i][1] + ' ' + sd[i][2]).toLowerCase().indexOf(vText) >= 0) {
      n++;
      vFound += '<li><a href="' + sd[i][0] + '">' + sd[i][1] + '</a></li>';
    }
  }
  document.getElementById('content').innerHTML = '<h2>' + sd_text[0] + '</h2><p>' + sd_text[1] + ' ' + n + ' ' + sd_text[3] + ' ' + sd.length + ' ' + sd_text[2] + '</p><ul>' + vFound + '</ul>';
}
