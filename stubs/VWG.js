// Stand-in for Visual WebGUI's client script, which the page asks for as Resources.Gizmox.WebGUI.Forms.Skins.CommonSkin.Interfaces.js.wgx:
// RaiseEvents sends the queued events by writing each to the console as JSON.
var VWG = { Events: { queue: [],
    CreateEvent: function (id, type) { var objEvent = { ID: id, Type: type, Attributes: {} }; this.queue.push(objEvent); return objEvent; },
    SetEventAttribute: function (objEvent, name, value) { objEvent.Attributes[name] = value; },
    RaiseEvents: function () { this.queue.forEach(function (objEvent) { console.log(JSON.stringify(objEvent)); }); this.queue = []; }
} };
