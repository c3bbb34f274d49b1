#!/bin/bash
# Stand-in for the flight simulator, a host program that this project does not rebuild.
# This script builds the stand-in console program (stubs/Simulator) and lays out:
#   - a stand-in install: copies of the stand-in under each name the program starts, plus the
#     files the program reads in an install (version/branch files, language, monitor setups,
#     module folders, web GUI page, default pilot picture, folders that build management sizes
#     and purges);
#   - a stand-in Saved Games (profile) folder with the files the jobs read, in their plainest
#     form (Config/Options.lua, Config/serverSettings.lua, Config/autoexec.cfg,
#     MissionEditor/logbook.lua, Logs/DCS.log, the custom scripts .bat, ...);
#   - optionally a folder of wrappers (dxdiag, xdg-open) to put first on PATH: each runs the
#     stand-in under mono with its name passed in STANDIN_NAME.
#
# Usage: stubs/make-standin.sh <install-dir> <savedgames-dir> [wrappers-dir]
# Environment (all optional):
#   STANDIN_EXE      an already built Simulator.exe to copy (default: build stubs/Simulator)
#   STANDIN_VERSION  four-part version to build in (default 2.9.10.4160, from Simulator.vbproj)
#   STANDIN_BRANCH   branch written to autoupdate.cfg (default release; e.g. openbeta,
#                    dcs_server.release). Not "release": dcs_variant.txt is written too.
#                    A dcs_server.* branch lays out a server install (no DCS.exe, DCS_server.exe).
# The stand-ins log to <install>/standin.log; the wrappers log to $STANDIN_LOG, by default
# <wrappers-dir>/standin.log. STANDIN_SECONDS (default 3) sets how long each stand-in stays alive.
set -euo pipefail

if [ $# -lt 2 ]; then
    echo "usage: $0 <install-dir> <savedgames-dir> [wrappers-dir]" >&2
    exit 2
fi

HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
INSTALL="$(mkdir -p "$1" && cd "$1" && pwd)"
SG="$(mkdir -p "$2" && cd "$2" && pwd)"
WRAP=""
if [ $# -ge 3 ]; then WRAP="$(mkdir -p "$3" && cd "$3" && pwd)"; fi
BRANCH="${STANDIN_BRANCH:-release}"

# ---------------------------------------------------------------- build or take the stand-in
if [ -n "${STANDIN_EXE:-}" ]; then
    EXE="$STANDIN_EXE"
else
    ART="${TMPDIR:-/tmp}/standin-build-${STANDIN_VERSION:-default}"
    PROPS=()
    if [ -n "${STANDIN_VERSION:-}" ]; then
        PROPS=("-p:Version=$STANDIN_VERSION" "-p:FileVersion=$STANDIN_VERSION" "-p:AssemblyVersion=$STANDIN_VERSION")
    fi
    dotnet build "$HERE/Simulator/Simulator.vbproj" -c Release --artifacts-path "$ART" "${PROPS[@]}" > "$ART.log" 2>&1 \
        || { echo "stand-in build failed, see $ART.log" >&2; exit 1; }
    EXE="$ART/bin/Simulator/release/Simulator.exe"
fi
[ -f "$EXE" ] || { echo "no stand-in exe at $EXE" >&2; exit 1; }
VERSION="$(monodis --assembly "$EXE" 2>/dev/null | sed -n 's/^Version: *//p' | head -1)"
VERSION="${STANDIN_VERSION:-${VERSION:-2.9.10.4160}}"

# ---------------------------------------------------------------- install
mkdir -p "$INSTALL/bin" "$INSTALL/bin-mt"
case "$BRANCH" in
    dcs_server*) SIMS=(bin/DCS_server.exe bin-mt/DCS_server.exe) ;;
    *)           SIMS=(bin/DCS.exe bin-mt/DCS.exe bin/MAC.exe bin/DCS_server.exe) ;;
esac
for f in "${SIMS[@]}" bin/DCS_updater.exe bin/ModelViewer2.exe; do
    cp "$EXE" "$INSTALL/$f"
done
# The program sets WorkingDirectory to <install>\bin\ (or bin-mt\); under Mono with MONO_IOMAP=all
# the started child still changes to "<install>/bin\" (trailing backslash kept) and exits 255
# when that folder is missing. These two aliases let it start.
ln -sfn bin "$INSTALL/bin\\"
ln -sfn bin-mt "$INSTALL/bin-mt\\"
# The model viewer launch copies bin\qwindows.dll into bin\platforms and compares file versions.
cp "$EXE" "$INSTALL/bin/qwindows.dll"

cat > "$INSTALL/autoupdate.cfg" <<EOF
{
    "version": "$VERSION",
    "branch": "$BRANCH",
    "arch": "x86_64",
    "lang": "EN",
    "modules": [
        "WORLD",
        "CAUCASUS_terrain",
        "P-51D",
        "FA-18C",
        "F-16C",
        "A-10C"
    ]
}
EOF
if [ "$BRANCH" != "release" ]; then
    printf '%s' "$BRANCH" > "$INSTALL/dcs_variant.txt"
else
    rm -f "$INSTALL/dcs_variant.txt"
fi

mkdir -p "$INSTALL/Config/MonitorSetup"
printf 'EN' > "$INSTALL/Config/lang.cfg"
cat > "$INSTALL/Config/MonitorSetup/1camera.lua" <<'EOF'
_ = function(p) return p end
name = _('1 Screen')
Description = 'One monitor'
Viewports = {
    Center = {
        x = 0,
        y = 0,
        width = screen.width,
        height = screen.height,
        viewDx = 0,
        viewDy = 0,
        aspect = screen.aspect,
    }
}
GUI = { x = 0, y = 0, width = screen.width, height = screen.height }
UIMainView = Viewports.Center
EOF

mkdir -p "$INSTALL/WebGUI"
cat > "$INSTALL/WebGUI/index.html" <<'EOF'
<!DOCTYPE html>
<html><head><meta charset="utf-8"><title>Server Web GUI (stand-in)</title></head>
<body><h1>Dedicated server web GUI (stand-in)</h1></body></html>
EOF

# A 1x1 PNG: default pilot picture of the logbook and the module icons.
PNG_B64='iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAYAAAAfFcSJAAAADUlEQVR42mNkYPhfDwAChwGA60e6kgAAAABJRU5ErkJggg=='
png() { mkdir -p "$(dirname "$1")"; echo "$PNG_B64" | base64 -d > "$1"; }
png "$INSTALL/MissionEditor/images/pilot-1.png"

# Modules: an installed module folder holds dcs_manifest.bin (ED) or entry.lua (third party);
# both are written so either check finds it. Manuals open <install>\Mods\aircraft\<x>\Doc.
for m in P-51D FA-18C F-16C A-10C; do
    mkdir -p "$INSTALL/Mods/aircraft/$m/Doc"
    printf 'stand-in manifest %s\n' "$m" > "$INSTALL/Mods/aircraft/$m/dcs_manifest.bin"
    printf 'declare_plugin("%s", { installed = true, version = "%s" })\n' "$m" "$VERSION" > "$INSTALL/Mods/aircraft/$m/entry.lua"
    printf 'Stand-in manual for %s\n' "$m" > "$INSTALL/Mods/aircraft/$m/Doc/manual.txt"
    png "$INSTALL/DemoMods/aircraft/$m/Skins/1/icon.png"
done
# The module scan and the manuals spell the folder \Mods\Aircraft\<x>\ (from the tiles' manual
# paths) while build management reads \Mods\aircraft; Linux file names are case-sensitive and
# Mono's MONO_IOMAP no longer folds case, so both spellings must exist.
ln -sfn aircraft "$INSTALL/Mods/Aircraft"
T="$INSTALL/Mods/terrains/Caucasus"
mkdir -p "$T/misc/metacache" "$T/misc/shadercache"
printf 'stand-in manifest Caucasus\n' > "$T/dcs_manifest.bin"
printf 'declare_plugin("Caucasus", { installed = true })\n' > "$T/entry.lua"
printf 'cache\n' > "$T/misc/metacache/stand-in.cache"
printf 'cache\n' > "$T/misc/shadercache/stand-in.cache"
# Folders whose sizes build management shows.
for d in CoreMods Bazar Sounds.edc; do
    mkdir -p "$INSTALL/$d"
    printf 'stand-in content of %s\n' "$d" > "$INSTALL/$d/stand-in.txt"
done

# ---------------------------------------------------------------- Saved Games (profile)
mkdir -p "$SG/Config/OptionsPresets" "$SG/MissionEditor" "$SG/Logs"

# Options.lua: each key the options editor looks up appears once (the lookup takes the first
# line containing ["key"]); VR comes first, so its ["enable"] is the first one. Values are in
# the forms the editor reads and writes (switches true/false or 0/1, lists by index).
cat > "$SG/Config/Options.lua" <<'EOF'
options = {
	["VR"] = {
		["bloom"] = true,
		["box_mouse_cursor"] = false,
		["custom_IPD"] = "63.5",
		["custom_IPD_enable"] = false,
		["enable"] = false,
		["enableHMDMask"] = true,
		["hand_controllers"] = true,
		["hand_controllers_debug_draw"] = false,
		["hand_controllers_joint_throttle"] = false,
		["hand_controllers_use_stick"] = true,
		["hand_controllers_use_throttle"] = true,
		["handOffsetX"] = 0,
		["handOffsetY"] = 0,
		["handOffsetZ"] = 0,
		["interaction_with_grip_only"] = false,
		["mirror_crop"] = false,
		["mirror_source"] = 0,
		["mirror_use_DCS_resolution"] = false,
		["msaaMaskSize"] = 0.42,
		["openxr_eye_gaze"] = false,
		["openxr_quad_views"] = false,
		["pixel_density"] = 1,
		["pointer_use_type"] = 0,
		["prefer_built_in_audio"] = true,
		["use_mouse"] = true,
	},
	["difficulty"] = {
		["RBDAI"] = true,
		["autoTrimmer"] = false,
		["avionicsLanguage"] = "native",
		["cockpitStatusBarAllowed"] = false,
		["cockpitVisualRM"] = false,
		["easyCommunication"] = true,
		["easyFlight"] = false,
		["externalViews"] = true,
		["fuel"] = false,
		["geffect"] = "realistic",
		["hideStick"] = false,
		["iconsTheme"] = "nato",
		["immortal"] = false,
		["labels"] = 0,
		["miniHUD"] = false,
		["optionsView"] = "optview_all",
		["padlock"] = true,
		["permitCrash"] = true,
		["radio"] = false,
		["randomFailures"] = false,
		["reports"] = true,
		["setGlobal"] = true,
		["spectatorExternalViews"] = true,
		["tips"] = true,
		["units"] = "imperial",
		["unrestrictedSATNAV"] = false,
		["userMarks"] = true,
		["userSnapView"] = true,
		["wakeTurbulence"] = false,
		["weapons"] = false,
	},
	["graphics"] = {
		["AA"] = "MSAA",
		["BlurFlatShadows"] = 1,
		["ColorGradingLUT"] = "LUT_OFF",
		["DLSS_PerfQuality"] = 1,
		["DOF"] = 0,
		["LODmult"] = 1,
		["LensEffects"] = 0,
		["MSAA"] = 1,
		["SSAA"] = 0,
		["SSAO"] = 0,
		["SSLR"] = 0,
		["ScreenshotExt"] = "jpg",
		["Scaling"] = 1,
		["Sharpening"] = 0,
		["Upscaling"] = "OFF",
		["anisotropy"] = 4,
		["aspect"] = 1.7777777777778,
		["avionics"] = 0,
		["birds"] = 0,
		["chimneySmokeDensity"] = 5,
		["civTraffic"] = 2,
		["clouds"] = 1,
		["clutterMaxDistance"] = 1000,
		["cockpitGI"] = 1,
		["defaultFOV"] = 78,
		["flatTerrainShadows"] = 0,
		["forestDetailsFactor"] = 1,
		["forestDistanceFactor"] = 1,
		["fullScreen"] = false,
		["heatBlr"] = 1,
		["height"] = 1080,
		["messagesFontScale"] = 1,
		["mirrors"] = false,
		["motionBlur"] = 0,
		["motionBlurAmount"] = 1,
		["multiMonitorSetup"] = "1camera",
		["outputGamma"] = 2.2,
		["preloadRadius"] = 100000,
		["rainDroplets"] = true,
		["reflections"] = false,
		["scaleGui"] = 1,
		["sceneryDetailsFactor"] = 1,
		["secondaryShadows"] = 0,
		["shadowTree"] = false,
		["shadows"] = 2,
		["sync"] = true,
		["terrainTextures"] = "max",
		["textures"] = 2,
		["visibRange"] = "High",
		["water"] = 2,
		["width"] = 1920,
	},
	["miscellaneous"] = {
		["Coordinate_Display"] = "Lat Long",
		["F2_view_effects"] = 1,
		["TrackIR_external_views"] = true,
		["allow_server_screenshots"] = false,
		["autologin"] = true,
		["autosave"] = true,
		["autosave_interval"] = 10,
		["chat_window_at_start"] = true,
		["collect_stat"] = false,
		["controlsIndicator"] = true,
		["f10_awacs"] = true,
		["f11_free_camera"] = true,
		["f5_nearest_ac"] = true,
		["force_feedback_enabled"] = true,
		["headmove"] = false,
		["launcher"] = true,
		["overlay_aircraft_mode"] = false,
		["overlay_compass_tape"] = false,
		["overlay_tactical_map"] = false,
		["show_pilot_body"] = true,
		["synchronize_controls"] = false,
	},
	["sound"] = {
		["FakeAfterburner"] = false,
		["GBreathEffect"] = true,
		["cockpit"] = 100,
		["gui"] = 100,
		["headphones"] = 100,
		["headphones_on_external_views"] = true,
		["hear_in_helmet"] = true,
		["microphone_use"] = 2,
		["muteAll"] = false,
		["music"] = 50,
		["radioSpeech"] = true,
		["subtitles"] = true,
		["switches"] = 100,
		["voice_chat"] = true,
		["voice_chat_turn_server"] = true,
		["volume"] = 80,
		["world"] = 100,
	},
	["format"] = 1,
}
EOF
for n in 1 2 3; do cp "$SG/Config/Options.lua" "$SG/Config/OptionsPresets/Custom$n.lua"; done

# serverSettings.lua: the server editor looks each key up by its first ["key"] line and writes
# changes back by replacing that line; 4-space indentation as the editor writes new lines.
cat > "$SG/Config/serverSettings.lua" <<'EOF'
cfg = 
{
    ["description"] = "Stand-in server",
    ["require_pure_textures"] = true,
    ["listStartIndex"] = 1,
    ["advanced"] = 
    {
        ["allow_change_tailno"] = true,
        ["allow_ownship_export"] = true,
        ["allow_object_export"] = true,
        ["pause_on_load"] = false,
        ["allow_sensor_export"] = true,
        ["event_Takeoff"] = true,
        ["pause_without_clients"] = false,
        ["event_Ejecting"] = false,
        ["event_Kill"] = false,
        ["allow_players_pool"] = true,
        ["allow_trial_only_clients"] = false,
        ["allow_dynamic_radio"] = true,
        ["event_Crash"] = false,
        ["event_Role"] = false,
        ["server_can_screenshot"] = false,
        ["resume_mode"] = 1,
        ["maxPing"] = 0,
        ["allow_change_skin"] = true,
        ["event_Connect"] = true,
        ["voice_chat_server"] = true,
    },
    ["port"] = "10308",
    ["mode"] = 0,
    ["bind_address"] = "",
    ["isPublic"] = true,
    ["listShuffle"] = false,
    ["password"] = "",
    ["listLoop"] = false,
    ["name"] = "Stand-in Server",
    ["require_pure_scripts"] = false,
    ["missionList"] = 
    {
    },
    ["require_pure_clients"] = false,
    ["require_pure_models"] = true,
    ["maxPlayers"] = "16",
}
EOF

printf '%s\r\n' '-- autoexec.cfg (stand-in)' 'options.graphics.maxfps = 120' > "$SG/Config/autoexec.cfg"
printf '%s\r\n' '@echo off' 'rem DCS Updater Custom Scripts (stand-in)' > "$SG/DCS Updater Custom Scripts.bat"

# logbook.lua: pilot fields sit three tabs deep and statistics four tabs deep; the logbook scan
# keys on that depth ("Stage3" / "Stage4").
TAB=$'\t'
cat > "$SG/MissionEditor/logbook.lua" <<EOF
logbook = 
{
${TAB}["players"] = 
${TAB}{
${TAB}${TAB}[1] = 
${TAB}${TAB}{
${TAB}${TAB}${TAB}["name"] = "Stand-in Pilot",
${TAB}${TAB}${TAB}["callsign"] = "Standin",
${TAB}${TAB}${TAB}["countryId"] = 2,
${TAB}${TAB}${TAB}["rankName"] = "Captain",
${TAB}${TAB}${TAB}["squadron"] = "1st Stand-in Squadron",
${TAB}${TAB}${TAB}["picture"] = "",
${TAB}${TAB}${TAB}["statistics"] = 
${TAB}${TAB}${TAB}{
${TAB}${TAB}${TAB}${TAB}["commissioned"] = "01.01.2024",
${TAB}${TAB}${TAB}${TAB}["flightHours"] = 45000,
${TAB}${TAB}${TAB}${TAB}["daytime"] = 36000,
${TAB}${TAB}${TAB}${TAB}["nighttime"] = 9000,
${TAB}${TAB}${TAB}${TAB}["missionsCount"] = 12,
${TAB}${TAB}${TAB}${TAB}["campaignsCount"] = 1,
${TAB}${TAB}${TAB}${TAB}["refuelings"] = 3,
${TAB}${TAB}${TAB}${TAB}["landings"] = 10,
${TAB}${TAB}${TAB}${TAB}["ejections"] = 1,
${TAB}${TAB}${TAB}${TAB}["aaKills"] = 7,
${TAB}${TAB}${TAB}${TAB}["agKills"] = 5,
${TAB}${TAB}${TAB}${TAB}["deaths"] = 2,
${TAB}${TAB}${TAB}${TAB}["killRatio"] = 6,
${TAB}${TAB}${TAB}${TAB}["faaKills"] = 0,
${TAB}${TAB}${TAB}${TAB}["fagKills"] = 0,
${TAB}${TAB}${TAB}},
${TAB}${TAB}},
${TAB}},
}
EOF

cat > "$SG/Logs/DCS.log" <<EOF
2024-01-01 12:00:00.000 INFO    APP (Main): DCS/$VERSION (x86_64; MT; stand-in)
2024-01-01 12:00:00.001 INFO    APP (Main): Command line: "DCS.exe" --no-launcher
2024-01-01 12:00:05.000 INFO    APP (Main): Application quit
EOF

# Profile folders that build management sizes, backs up, deletes and purges.
for d in fxo metashaders2 Tracks Screenshots Missions Liveries Mods/aircraft Mods/tech Mods/terrains; do
    mkdir -p "$SG/$d"
    printf 'stand-in content of %s\n' "$d" > "$SG/$d/stand-in.txt"
done

# ---------------------------------------------------------------- wrappers for PATH
if [ -n "$WRAP" ]; then
    mkdir -p "$WRAP/.standin"
    cp "$EXE" "$WRAP/.standin/Simulator.exe"
    for w in dxdiag xdg-open; do
        cat > "$WRAP/$w" <<EOF
#!/bin/bash
# Stand-in for the host program $w (the simulator stand-in run under the name $w).
# Logs one line to \$STANDIN_LOG (default $WRAP/standin.log).
export STANDIN_NAME=$w
export STANDIN_LOG="\${STANDIN_LOG:-$WRAP/standin.log}"
exec mono "$WRAP/.standin/Simulator.exe" "\$@"
EOF
        chmod +x "$WRAP/$w"
    done
fi

echo "install:      $INSTALL (log: $INSTALL/standin.log, version $VERSION, branch $BRANCH)"
echo "saved games:  $SG"
[ -n "$WRAP" ] && echo "wrappers:     $WRAP (put first on PATH; log: \${STANDIN_LOG:-$WRAP/standin.log})"
exit 0
