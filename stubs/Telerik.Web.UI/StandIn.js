// Stand-in for the client side of Telerik UI for ASP.NET AJAX: just what the stand-in controls and the
// page's script call.
function StandIn_raise(handlerName, sender, args) {
    if (handlerName && typeof (window[handlerName]) == 'function') window[handlerName](sender, args);
}

// RadTabStrip: shows the chosen tab's page view of the multi-page and posts the choice with the form.
function StandIn_selectTab(link, index, multiPageId) {
    var strip = link.parentNode;
    strip.getElementsByTagName('input')[0].value = index;
    var links = strip.getElementsByTagName('a');
    for (var i = 0; i < links.length; i++) links[i].className = i == index ? 'rtsLink rtsSelected' : 'rtsLink';
    var multiPage = document.getElementById(multiPageId), view = 0;
    for (var j = 0; multiPage && j < multiPage.children.length; j++) {
        var child = multiPage.children[j];
        if (child.className == 'rmpView') child.style.display = view++ == index ? '' : 'none';
    }
    return false;
}

// RadAsyncUpload: refuses a file whose type is not allowed; an allowed one is sent with the next post.
function StandIn_fileChosen(input, options) {
    var name = input.value.replace(/^.*[\\\/]/, '');
    var extension = name.lastIndexOf('.') < 0 ? '' : name.substring(name.lastIndexOf('.')).toLowerCase();
    var args = {
        get_fileName: function () { return name; },
        get_message: function () { return 'The file ' + name + ' is not one of the allowed types: ' + options.allowed.join(', '); }
    };
    if (options.allowed.indexOf(extension) < 0) {
        input.value = '';
        StandIn_raise(options.failed, input, args);
        return;
    }
    StandIn_raise(options.selected, input, args);
    StandIn_raise(options.uploaded, input, args);
}

Type.registerNamespace('Telerik.Web.UI');

Telerik.Web.UI.RadAjaxManager = function (element) {
    Telerik.Web.UI.RadAjaxManager.initializeBase(this, [element]);
};
Telerik.Web.UI.RadAjaxManager.prototype = {
    ajaxRequest: function (argument) { __doPostBack(this._options.uniqueId, argument); }
};
Telerik.Web.UI.RadAjaxManager.registerClass('Telerik.Web.UI.RadAjaxManager', Sys.UI.Control);

Telerik.Web.UI.RadImageGallery = function (element) {
    Telerik.Web.UI.RadImageGallery.initializeBase(this, [element]);
};
Telerik.Web.UI.RadImageGallery.prototype = {
    get_imageUrls: function () { return this._options.imageUrls; },
    navigateTo: function (index) {
        StandIn_raise(this._options.navigating, this, { get_newIndex: function () { return index; } });
        this.get_element().getElementsByTagName('img')[0].src = this._options.imageUrls[index];
    }
};
Telerik.Web.UI.RadImageGallery.registerClass('Telerik.Web.UI.RadImageGallery', Sys.UI.Control);
