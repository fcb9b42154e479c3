#!/usr/bin/env bash
# Démarre StudioTransfert sous Mono sur l'affichage courant ($DISPLAY), avec le remplaçant de VirtualDub.
# Argument facultatif : un fichier de paramètres .ST à charger.
set -e
cd "$(dirname "$0")"
dotnet build src/SOLRIVEL.vbproj -v q -nologo -o out
dotnet build stubs/VirtualDub/VirtualDub.vbproj -v q -nologo -o out/VirtualDub
# La part de l'installateur : le dossier de travail, et AviSynth.dll là où le programme le cherche sous Mono
# (un fichier de 1 000 000 d'octets ou plus tient lieu de la version multithread).
mkdir -p "${XDG_CONFIG_HOME:-$HOME/.config}/StudioTransfert"
[ -e /AviSynth.dll ] || truncate -s 1000000 /AviSynth.dll
MONO_IOMAP=all LANG=fr_FR.UTF-8 exec mono out/SOLRIVEL.exe "$@"
