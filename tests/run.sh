#!/usr/bin/env bash
# Construit et lance les tests sur l'affichage courant ($DISPLAY), dans un HOME jetable
# (dossier de travail et My.Settings neufs). La dernière ligne est « N passed, N failed ».
set -e
cd "$(dirname "$0")"
dotnet build SOLRIVEL.Tests.vbproj -v q -nologo
[ -e /AviSynth.dll ] || truncate -s 1000000 /AviSynth.dll
export HOME=$(mktemp -d)
export TMPDIR=$HOME
mkdir -p "$HOME/.config/StudioTransfert"
MONO_IOMAP=all LANG=fr_FR.UTF-8 mono bin/Debug/net48/SOLRIVEL.Tests.exe "$@"
