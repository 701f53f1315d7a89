// Stand-in for Google's sign-in script https://accounts.google.com/gsi/client, for a browser run without Google:
// its button asks for an e-mail and hands data-callback an unsigned token in the JWT layout.
window.addEventListener("load", function () {
    var onload = document.getElementById("g_id_onload"), button = document.createElement("button");
    var part = function (json) { return btoa(JSON.stringify(json)).replace(/=+$/, "").replace(/\+/g, "-").replace(/\//g, "_"); };
    button.textContent = "Sign in with Google";
    button.onclick = function () {
        var email = prompt("E-mail");
        if (email) window[onload.dataset.callback]({ credential: part({ alg: "none", typ: "JWT" }) + "." + part({ aud: onload.dataset.client_id, email: email }) + "." });
    };
    document.querySelector(".g_id_signin").appendChild(button);
});
