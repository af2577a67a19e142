// Stand-in for FCKeditor, which no registry here serves. It holds only what editor.html calls:
// new FCKeditor(name).Create() puts a plain text area for the HTML on the page, and
// FCKeditorAPI.GetInstance(name) gives GetXHTML and SetHTML on it.
function FCKeditor(name) { this.InstanceName = name; this.Width = '100%'; this.Height = '200'; }
FCKeditor.prototype.Create = function () {
    document.write('<textarea id="' + this.InstanceName + '" style="width:' + this.Width + ';height:' + this.Height + 'px"></textarea>');
};
var FCKeditorAPI = {
    GetInstance: function (name) {
        var area = document.getElementById(name);
        return { GetXHTML: function () { return area.value; }, SetHTML: function (html) { area.value = html; } };
    }
};
