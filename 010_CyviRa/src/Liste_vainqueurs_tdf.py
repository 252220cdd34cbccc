import json

vainqueurs = [
    {"annee": 2019, "vainqueur": "Egan Bernal", "deuxieme": "Geraint Thomas", "troisieme": "Steven Kruijswijk"},
    {"annee": 2020, "vainqueur": "Tadej Pogačar", "deuxieme": "Primož Roglič", "troisieme": "Richie Porte"},
    {"annee": 2021, "vainqueur": "Tadej Pogačar", "deuxieme": "Jonas Vingegaard", "troisieme": "Richard Carapaz"},
    {"annee": 2022, "vainqueur": "Jonas Vingegaard", "deuxieme": "Tadej Pogačar", "troisieme": "Geraint Thomas"},
    {"annee": 2023, "vainqueur": "Jonas Vingegaard", "deuxieme": "Tadej Pogačar", "troisieme": "Adam Yates"},
    {"annee": 2024, "vainqueur": "Tadej Pogačar", "deuxieme": "Jonas Vingegaard", "troisieme": "Remco Evenepoel"},
]

with open("vainqueurs_tdf.json", "w", encoding="utf-8") as fichier:
    json.dump(vainqueurs, fichier, ensure_ascii=False, indent=2)
